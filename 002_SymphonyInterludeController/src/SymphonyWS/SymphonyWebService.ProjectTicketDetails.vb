' Client-side SOAP proxy methods for a remote service, with each operation offered as a blocking
' call and as an event-based asynchronous pair. A blocking method packs its arguments into an
' object array in the order the server expects, calls the base Invoke with the operation name, and
' casts the first result slot to the declared return type. An asynchronous method lazily stores a
' completion delegate in a per-operation field and hands the same packed arguments to InvokeAsync.
' The private completion handler later wraps the base InvokeCompletedEventArgs in an
' operation-specific argument object and raises the matching Completed event. The delegate fields
' and events live on the proxy instance, so every pending call of one operation reports through
' the same event and is told apart only by its userState.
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
        ''' Starts the job ticket charges request without blocking. The Object array is matched by
        ''' position to the parameters of the proxy method with the same operation name, so its
        ''' order (sak, site, jobno, tzStandardName) must follow that signature or values bind to
        ''' the wrong SOAP elements.
        ''' </summary>
        Public Overloads Sub GetJobTicketChargesAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused by every later call on
            ' this proxy. Checking for Nothing first also keeps any delegate already stored in the
            ' field.
            If (Me.GetJobTicketChargesOperationCompleted Is Nothing) Then
                Me.GetJobTicketChargesOperationCompleted = AddressOf Me.OnGetJobTicketChargesOperationCompleted
            End If
            ' userState travels with the request and comes back unchanged in the completion event.
            ' The base class also uses it as the token for CancelAsync, so a distinct object per
            ' overlapping call lets each one be cancelled or matched separately.
            Me.InvokeAsync("GetJobTicketCharges", New Object() {sak, site, jobno, tzStandardName}, Me.GetJobTicketChargesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the request finishes, on the synchronization context
        ''' captured when InvokeAsync ran, such as a UI thread, so handlers may touch controls
        ''' created on that thread.
        ''' </summary>
        Private Sub OnGetJobTicketChargesOperationCompleted(ByVal arg As Object)
            ' GetJobTicketChargesCompletedEvent is the backing delegate Visual Basic creates for
            ' the event. When no handler is attached, the result, any error and the cancel flag
            ' are dropped without notice.
            If (Not (Me.GetJobTicketChargesCompletedEvent) Is Nothing) Then
                ' Completion data arrives typed as Object. The cast recovers Results, Error,
                ' Cancelled and UserState, which are copied field by field into the
                ' operation-specific argument object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failed and cancelled calls raise the event too, so a handler must look at Error
                ' and Cancelled before it uses the result carried in Results.
                RaiseEvent GetJobTicketChargesCompleted(Me, New GetJobTicketChargesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking query returning a DataSet for one site. The attribute fixes the SOAP action,
        ''' the request and response namespaces, literal encoding and wrapped parameters, and all of
        ''' these must agree with the server contract or the call faults.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobsPending", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobsPending(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until a response arrives or the proxy Timeout
            ' elapses. A server fault surfaces as a SoapException and transport failures as a
            ' WebException, so this line returns only when a response was read.
            Dim results() As Object = Me.Invoke("GetJobsPending", New Object() {sak, site, tzStandardName})
            ' Slot 0 holds the deserialized return value. If the server sent none, CType passes
            ' Nothing through, so callers should test for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, which leaves handlers with no way
        ''' to tell two overlapping GetJobsPending completions apart.
        ''' </summary>
        Public Overloads Sub GetJobsPendingAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String)
            Me.GetJobsPendingAsync(sak, site, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub GetJobsPendingAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The first asynchronous call on this proxy binds the field to
            ' OnGetJobsPendingOperationCompleted, and later calls find it already set.
            If (Me.GetJobsPendingOperationCompleted Is Nothing) Then
                Me.GetJobsPendingOperationCompleted = AddressOf Me.OnGetJobsPendingOperationCompleted
            End If
            ' Uses the same three arguments in the same order as the blocking GetJobsPending.
            ' Changing one without the other makes the two paths send different requests.
            Me.InvokeAsync("GetJobsPending", New Object() {sak, site, tzStandardName}, Me.GetJobsPendingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion into GetJobsPendingCompletedEventArgs; the raw Results
        ''' array is forwarded as is and not unpacked here.
        ''' </summary>
        Private Sub OnGetJobsPendingOperationCompleted(ByVal arg As Object)
            ' Without subscribers the handler does nothing, so an error from an unobserved
            ' asynchronous call is lost rather than thrown.
            If (Not (Me.GetJobsPendingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised once per completed request, including cancelled ones, with the caller's
                ' userState echoed back.
                RaiseEvent GetJobsPendingCompleted(Me, New GetJobsPendingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as GetJobsPending: three strings in and a DataSet out. The tzStandardName
        ''' string is forwarded untouched and is not checked or converted on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectsInDispatchQueue", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectsInDispatchQueue(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Blocks until the server answers; faults surface as exceptions from Invoke, not as a
            ' Nothing return.
            Dim results() As Object = Me.Invoke("GetProjectsInDispatchQueue", New Object() {sak, site, tzStandardName})
            ' A Nothing in slot 0 is returned as Nothing rather than turned into an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetProjectsInDispatchQueueAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String)
            Me.GetProjectsInDispatchQueueAsync(sak, site, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectsInDispatchQueueAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazy one-time binding of the completion delegate, shared by all dispatch queue calls
            ' made through this instance.
            If (Me.GetProjectsInDispatchQueueOperationCompleted Is Nothing) Then
                Me.GetProjectsInDispatchQueueOperationCompleted = AddressOf Me.OnGetProjectsInDispatchQueueOperationCompleted
            End If
            ' The operation name string must match the one used by the blocking method so both
            ' resolve to the same SOAP action.
            Me.InvokeAsync("GetProjectsInDispatchQueue", New Object() {sak, site, tzStandardName}, Me.GetProjectsInDispatchQueueOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectsInDispatchQueueOperationCompleted(ByVal arg As Object)
            ' Skips event creation entirely when no handler is attached to
            ' GetProjectsInDispatchQueueCompleted.
            If (Not (Me.GetProjectsInDispatchQueueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on so the handler can tell a fault from a real
                ' empty result.
                RaiseEvent GetProjectsInDispatchQueueCompleted(Me, New GetProjectsInDispatchQueueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes projcode as its third argument where the ticket, notes and workflow calls take
        ''' projno. The value is sent under the element name projcode, so passing a value meant for
        ''' projno reaches a different server parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Project_Resources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Project_Resources(ByVal sak As String, ByVal site As String, ByVal projcode As String) As System.Data.DataSet
            ' Argument order sak, site, projcode mirrors the signature above, which the serializer
            ' uses to name the SOAP elements.
            Dim results() As Object = Me.Invoke("Get_Project_Resources", New Object() {sak, site, projcode})
            ' Returns Nothing if the server omitted the DataSet; exceptions from Invoke cover
            ' faults.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without a state object; it passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Get_Project_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal projcode As String)
            Me.Get_Project_ResourcesAsync(sak, site, projcode, Nothing)
        End Sub
        
        Public Overloads Sub Get_Project_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal projcode As String, ByVal userState As Object)
            ' The completion delegate field is shared by every Get_Project_Resources call on this
            ' proxy and is bound only once.
            If (Me.Get_Project_ResourcesOperationCompleted Is Nothing) Then
                Me.Get_Project_ResourcesOperationCompleted = AddressOf Me.OnGet_Project_ResourcesOperationCompleted
            End If
            ' Hands the packed arguments to the base class, which queues the request and returns
            ' at once.
            Me.InvokeAsync("Get_Project_Resources", New Object() {sak, site, projcode}, Me.Get_Project_ResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Project_ResourcesOperationCompleted(ByVal arg As Object)
            ' The event is raised only if at least one handler is attached.
            If (Not (Me.Get_Project_ResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed argument object receives the untouched Results array together with the
                ' status fields.
                RaiseEvent Get_Project_ResourcesCompleted(Me, New Get_Project_ResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches one project ticket as a DataSet by projno; the current and archived lookups
        ''' differ only in the operation name sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectTicket(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' Blocking call; the Object array carries exactly the three parameters of this method
            ' in declaration order.
            Dim results() As Object = Me.Invoke("GetProjectTicket", New Object() {sak, site, projno})
            ' The cast fails with an InvalidCastException if the server's response deserializes to
            ' something other than a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so overlapping ticket requests cannot be matched to their
        ''' results.
        ''' </summary>
        Public Overloads Sub GetProjectTicketAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            Me.GetProjectTicketAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectTicketAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' The first asynchronous ticket request binds the completion handler; later ones reuse
            ' it.
            If (Me.GetProjectTicketOperationCompleted Is Nothing) Then
                Me.GetProjectTicketOperationCompleted = AddressOf Me.OnGetProjectTicketOperationCompleted
            End If
            ' Returns before the request completes; the result arrives only through
            ' GetProjectTicketCompleted.
            Me.InvokeAsync("GetProjectTicket", New Object() {sak, site, projno}, Me.GetProjectTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectTicketOperationCompleted(ByVal arg As Object)
            ' No subscriber means the completed ticket data is discarded.
            If (Not (Me.GetProjectTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error before using Results, since a faulted call still
                ' reaches this line.
                RaiseEvent GetProjectTicketCompleted(Me, New GetProjectTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identical parameters to GetProjectTicket; choosing the archived record is done only by
        ''' calling this operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetArchiveProjectTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetArchiveProjectTicket(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' Blocking request for the archived ticket; errors surface as exceptions thrown by
            ' Invoke.
            Dim results() As Object = Me.Invoke("GetArchiveProjectTicket", New Object() {sak, site, projno})
            ' Slot 0 is the only result slot this operation returns.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetArchiveProjectTicketAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            Me.GetArchiveProjectTicketAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetArchiveProjectTicketAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' The handler field is bound once and reused for every archived ticket call.
            If (Me.GetArchiveProjectTicketOperationCompleted Is Nothing) Then
                Me.GetArchiveProjectTicketOperationCompleted = AddressOf Me.OnGetArchiveProjectTicketOperationCompleted
            End If
            ' Asynchronous counterpart using the same argument order as the blocking method.
            Me.InvokeAsync("GetArchiveProjectTicket", New Object() {sak, site, projno}, Me.GetArchiveProjectTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetArchiveProjectTicketOperationCompleted(ByVal arg As Object)
            ' Event creation is skipped when there are no subscribers.
            If (Not (Me.GetArchiveProjectTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base completion data into GetArchiveProjectTicketCompletedEventArgs.
                RaiseEvent GetArchiveProjectTicketCompleted(Me, New GetArchiveProjectTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Asks the server whether profile editing is permitted for the site. It takes only sak and
        ''' site, with no project number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllowProfileEdit", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllowProfileEdit(ByVal sak As String, ByVal site As String) As Boolean
            ' Two-element argument array matching the two parameters above.
            Dim results() As Object = Me.Invoke("GetAllowProfileEdit", New Object() {sak, site})
            ' With Option Strict Off, CType of a Nothing result to Boolean yields False, so a
            ' missing value reads as not allowed rather than raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetAllowProfileEditAsync(ByVal sak As String, ByVal site As String)
            Me.GetAllowProfileEditAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetAllowProfileEditAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Completion delegate is bound lazily and kept for later calls.
            If (Me.GetAllowProfileEditOperationCompleted Is Nothing) Then
                Me.GetAllowProfileEditOperationCompleted = AddressOf Me.OnGetAllowProfileEditOperationCompleted
            End If
            ' Sends only sak and site, the same two values as the blocking call.
            Me.InvokeAsync("GetAllowProfileEdit", New Object() {sak, site}, Me.GetAllowProfileEditOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllowProfileEditOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached to GetAllowProfileEditCompleted.
            If (Not (Me.GetAllowProfileEditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer stays boxed inside Results for the argument class to expose.
                RaiseEvent GetAllowProfileEditCompleted(Me, New GetAllowProfileEditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Archived notes for one project, returned as a DataSet; it pairs with GetProjectNotes the
        ''' way the ticket calls pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetArchiveProjectNotes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetArchiveProjectNotes(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' Blocking; faults from the server appear as exceptions here.
            Dim results() As Object = Me.Invoke("GetArchiveProjectNotes", New Object() {sak, site, projno})
            ' Nothing passes through unchanged if the server returned no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetArchiveProjectNotesAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            Me.GetArchiveProjectNotesAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetArchiveProjectNotesAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' Binds OnGetArchiveProjectNotesOperationCompleted on first use only.
            If (Me.GetArchiveProjectNotesOperationCompleted Is Nothing) Then
                Me.GetArchiveProjectNotesOperationCompleted = AddressOf Me.OnGetArchiveProjectNotesOperationCompleted
            End If
            ' Uses the same argument order as the blocking GetArchiveProjectNotes.
            Me.InvokeAsync("GetArchiveProjectNotes", New Object() {sak, site, projno}, Me.GetArchiveProjectNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetArchiveProjectNotesOperationCompleted(ByVal arg As Object)
            ' Without subscribers the result is dropped.
            If (Not (Me.GetArchiveProjectNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error and cancel status are passed through alongside the results.
                RaiseEvent GetArchiveProjectNotesCompleted(Me, New GetArchiveProjectNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Current notes for a project. InsertProjectNotes adds to them, so reading after an
        ''' asynchronous insert needs that insert's completion first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectNotes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectNotes(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' Sends sak, site and projno in signature order.
            Dim results() As Object = Me.Invoke("GetProjectNotes", New Object() {sak, site, projno})
            ' Slot 0 is cast to DataSet; Nothing means the response carried no data.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without a state object.
        ''' </summary>
        Public Overloads Sub GetProjectNotesAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            Me.GetProjectNotesAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectNotesAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' The handler field is created once per proxy instance.
            If (Me.GetProjectNotesOperationCompleted Is Nothing) Then
                Me.GetProjectNotesOperationCompleted = AddressOf Me.OnGetProjectNotesOperationCompleted
            End If
            ' Returns immediately; results come through GetProjectNotesCompleted.
            Me.InvokeAsync("GetProjectNotes", New Object() {sak, site, projno}, Me.GetProjectNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectNotesOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nobody listens.
            If (Not (Me.GetProjectNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A faulted call still raises the event with Error set.
                RaiseEvent GetProjectNotesCompleted(Me, New GetProjectNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists project attachments. The intake Boolean is a fourth argument, boxed into the
        ''' Object array and serialized as an XML boolean, so one projno can be asked about with
        ''' either flag value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectAttachments", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectAttachments(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal intake As Boolean) As System.Data.DataSet
            ' The boxed Boolean keeps its position after projno, matching the signature order.
            Dim results() As Object = Me.Invoke("GetProjectAttachments", New Object() {sak, site, projno, intake})
            ' Nothing is returned as is when the server sends no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes intake along and Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetProjectAttachmentsAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal intake As Boolean)
            Me.GetProjectAttachmentsAsync(sak, site, projno, intake, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectAttachmentsAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal intake As Boolean, ByVal userState As Object)
            ' Lazily binds the completion delegate for attachment queries.
            If (Me.GetProjectAttachmentsOperationCompleted Is Nothing) Then
                Me.GetProjectAttachmentsOperationCompleted = AddressOf Me.OnGetProjectAttachmentsOperationCompleted
            End If
            ' Same four arguments, including the intake flag, as the blocking call.
            Me.InvokeAsync("GetProjectAttachments", New Object() {sak, site, projno, intake}, Me.GetProjectAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectAttachmentsOperationCompleted(ByVal arg As Object)
            ' No handler means the attachment list is discarded.
            If (Not (Me.GetProjectAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data into GetProjectAttachmentsCompletedEventArgs.
                RaiseEvent GetProjectAttachmentsCompleted(Me, New GetProjectAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Archived workflow records for a project, returned as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetArchiveProjectWorkflow", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetArchiveProjectWorkflow(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' Blocking call; any server fault is thrown from Invoke.
            Dim results() As Object = Me.Invoke("GetArchiveProjectWorkflow", New Object() {sak, site, projno})
            ' Casts the single result slot to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetArchiveProjectWorkflowAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            Me.GetArchiveProjectWorkflowAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetArchiveProjectWorkflowAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' Bound once, then reused by every archived workflow request.
            If (Me.GetArchiveProjectWorkflowOperationCompleted Is Nothing) Then
                Me.GetArchiveProjectWorkflowOperationCompleted = AddressOf Me.OnGetArchiveProjectWorkflowOperationCompleted
            End If
            ' Asynchronous counterpart with the same three arguments.
            Me.InvokeAsync("GetArchiveProjectWorkflow", New Object() {sak, site, projno}, Me.GetArchiveProjectWorkflowOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetArchiveProjectWorkflowOperationCompleted(ByVal arg As Object)
            ' The event is skipped when there are no subscribers.
            If (Not (Me.GetArchiveProjectWorkflowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancel flag and userState through unchanged.
                RaiseEvent GetArchiveProjectWorkflowCompleted(Me, New GetArchiveProjectWorkflowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Current workflow records for a project by projno.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectWorkflow", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectWorkflow(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' Blocks until the workflow data arrives or the call fails.
            Dim results() As Object = Me.Invoke("GetProjectWorkflow", New Object() {sak, site, projno})
            ' A Nothing result is returned unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload that sends Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetProjectWorkflowAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            Me.GetProjectWorkflowAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectWorkflowAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' Lazily binds OnGetProjectWorkflowOperationCompleted.
            If (Me.GetProjectWorkflowOperationCompleted Is Nothing) Then
                Me.GetProjectWorkflowOperationCompleted = AddressOf Me.OnGetProjectWorkflowOperationCompleted
            End If
            ' Non-blocking; the data arrives through GetProjectWorkflowCompleted.
            Me.InvokeAsync("GetProjectWorkflow", New Object() {sak, site, projno}, Me.GetProjectWorkflowOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectWorkflowOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event and no error report.
            If (Not (Me.GetProjectWorkflowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error and Cancelled before reading the data.
                RaiseEvent GetProjectWorkflowCompleted(Me, New GetProjectWorkflowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Writes a note and returns the server's Boolean outcome. The seven strings are
        ''' positional, so CreatedBy and user must not be swapped even though both hold a name-like
        ''' value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertProjectNotes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertProjectNotes(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal comments As String, ByVal CreatedBy As String, ByVal user As String, ByVal url As String) As Boolean
            ' The array order sak, site, projno, comments, CreatedBy, user, url must stay aligned
            ' with the signature, because a swap would still compile and send without error.
            Dim results() As Object = Me.Invoke("InsertProjectNotes", New Object() {sak, site, projno, comments, CreatedBy, user, url})
            ' A missing result converts to False under CType, which looks the same as the server
            ' reporting failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so concurrent note inserts cannot be told apart in the
        ''' completion event.
        ''' </summary>
        Public Overloads Sub InsertProjectNotesAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal comments As String, ByVal CreatedBy As String, ByVal user As String, ByVal url As String)
            Me.InsertProjectNotesAsync(sak, site, projno, comments, CreatedBy, user, url, Nothing)
        End Sub
        
        Public Overloads Sub InsertProjectNotesAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal comments As String, ByVal CreatedBy As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The completion delegate is bound once per proxy instance.
            If (Me.InsertProjectNotesOperationCompleted Is Nothing) Then
                Me.InsertProjectNotesOperationCompleted = AddressOf Me.OnInsertProjectNotesOperationCompleted
            End If
            ' Sends the same seven values in the same order as the blocking insert.
            Me.InvokeAsync("InsertProjectNotes", New Object() {sak, site, projno, comments, CreatedBy, user, url}, Me.InsertProjectNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertProjectNotesOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the insert still runs on the server, but its outcome and
            ' any error are not reported.
            If (Not (Me.InsertProjectNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome stays boxed in Results for the argument class.
                RaiseEvent InsertProjectNotesCompleted(Me, New InsertProjectNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Registers a file attachment record for a project. The nine parameters include the intake
        ''' flag in seventh place, between PostedBy and user.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertProjectFileAttachment", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertProjectFileAttachment(ByVal sak As String, ByVal site As String, ByVal ProjNo As String, ByVal filepath As String, ByVal filename As String, ByVal PostedBy As String, ByVal intake As Boolean, ByVal user As String, ByVal url As String) As Boolean
            ' The Object array mirrors the nine parameters exactly; the Boolean intake is boxed at
            ' its position.
            Dim results() As Object = Me.Invoke("InsertProjectFileAttachment", New Object() {sak, site, ProjNo, filepath, filename, PostedBy, intake, user, url})
            ' CType turns a missing result into False, so an absent value cannot be told from a
            ' reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the attachment insert without blocking; it forwards all nine values plus Nothing
        ''' as userState, so its completion carries no caller state.
        ''' </summary>
        Public Overloads Sub InsertProjectFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal ProjNo As String, ByVal filepath As String, ByVal filename As String, ByVal PostedBy As String, ByVal intake As Boolean, ByVal user As String, ByVal url As String)
            Me.InsertProjectFileAttachmentAsync(sak, site, ProjNo, filepath, filename, PostedBy, intake, user, url, Nothing)
        End Sub
        
    End Class
    
End Namespace
