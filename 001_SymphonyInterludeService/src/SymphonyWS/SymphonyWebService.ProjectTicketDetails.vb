' Client-side SOAP calls for job, project ticket, notes, attachments and workflow operations, each
' offered in a blocking form and an event-based form. The blocking function passes its arguments,
' in signature order, to the inherited Invoke under the operation's name, then casts the first
' returned value to a DataSet or a Boolean. The event-based pair caches a completion delegate in a
' per-operation field the first time it is needed and hands the same argument array to
' InvokeAsync. It later turns the protocol's InvokeCompletedEventArgs into an operation-specific
' completion event. Every operation takes sak and site as its first two arguments.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute fixes the SOAPAction header and the request and response namespaces. With
        ''' literal use and wrapped parameter style, the request body is one element named after the
        ''' operation, and its children are the parameters. The response is unwrapped the same way,
        ''' so the return value arrives as the first element of the results array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketCharges", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketCharges(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Invoke looks up this method's SOAP metadata by the name string, so the string must
            ' match the function name exactly. The array must list the arguments in the same order
            ' as the parameters, because they are serialized by position. A SOAP fault from the
            ' server surfaces here as a SoapException, not as a return value.
            Dim results() As Object = Me.Invoke("GetJobTicketCharges", New Object() {sak, site, jobno, tzStandardName})
            ' The wrapped response carries a single return value, so index 0 is the result. CType
            ' passes a Nothing result through unchanged, so callers should be ready for Nothing as
            ' well as for an empty dataset.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload is for callers with no state to correlate. It forwards Nothing, so the
        ''' completion event's UserState is Nothing.
        ''' </summary>
        Public Overloads Sub GetJobTicketChargesAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String)
            Me.GetJobTicketChargesAsync(sak, site, jobno, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object is passed to InvokeAsync and comes back in the completion args. A
        ''' caller running several requests at once can use it to tell their completions apart.
        ''' </summary>
        Public Overloads Sub GetJobTicketChargesAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and cached in this field.
            ' Later calls reuse the same delegate instead of building a new one each time.
            If (Me.GetJobTicketChargesOperationCompleted Is Nothing) Then
                Me.GetJobTicketChargesOperationCompleted = AddressOf Me.OnGetJobTicketChargesOperationCompleted
            End If
            ' InvokeAsync returns at once, and the cached callback runs when the exchange
            ' finishes, whether it succeeded, failed or was cancelled. Failures are reported
            ' through the Error property of the completion args rather than thrown from this call.
            Me.InvokeAsync("GetJobTicketCharges", New Object() {sak, site, jobno, tzStandardName}, Me.GetJobTicketChargesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts the protocol's untyped completion callback to the public
        ''' GetJobTicketChargesCompleted event.
        ''' </summary>
        Private Sub OnGetJobTicketChargesOperationCompleted(ByVal arg As Object)
            ' GetJobTicketChargesCompletedEvent is the delegate field Visual Basic declares behind
            ' the event. When no handler is attached, the outcome is dropped, including any error.
            If (Not (Me.GetJobTicketChargesCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which is why a
                ' direct CType is used here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is forwarded together with Error, Cancelled and UserState.
                ' The result is not unpacked here, so a handler gets the full outcome of the call
                ' in one object.
                RaiseEvent GetJobTicketChargesCompleted(Me, New GetJobTicketChargesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding as the other operations; only the action name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobsPending", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobsPending(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Three arguments, with no job number. The time zone name is sent as a plain string,
            ' and any interpretation of it happens on the server.
            Dim results() As Object = Me.Invoke("GetJobsPending", New Object() {sak, site, tzStandardName})
            ' As with every DataSet operation, a missing result element comes back as Nothing
            ' rather than raising an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetJobsPendingAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String)
            ' Forwards Nothing as the user state.
            Me.GetJobsPendingAsync(sak, site, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub GetJobsPendingAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The cached delegate belongs to this operation alone. Its completion never shares a
            ' field or callback with another operation.
            If (Me.GetJobsPendingOperationCompleted Is Nothing) Then
                Me.GetJobsPendingOperationCompleted = AddressOf Me.OnGetJobsPendingOperationCompleted
            End If
            ' The array here must stay identical to the one in the blocking GetJobsPending, or the
            ' two forms would send different requests.
            Me.InvokeAsync("GetJobsPending", New Object() {sak, site, tzStandardName}, Me.GetJobsPendingOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobsPendingOperationCompleted(ByVal arg As Object)
            ' With no subscriber on GetJobsPendingCompleted, the completed call has no further
            ' effect.
            If (Not (Me.GetJobsPendingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised from the protocol's completion callback, after the server response has
                ' been received or the call has failed.
                RaiseEvent GetJobsPendingCompleted(Me, New GetJobsPendingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the others. The wire operation name is GetProjectsInDispatchQueue,
        ''' matching the function name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectsInDispatchQueue", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectsInDispatchQueue(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Takes the same three parameters as GetJobsPending. Only the operation name string
            ' tells the two requests apart, so a mistyped name would silently query the other
            ' operation or fail the metadata lookup.
            Dim results() As Object = Me.Invoke("GetProjectsInDispatchQueue", New Object() {sak, site, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProjectsInDispatchQueueAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String)
            ' Forwards Nothing as the user state.
            Me.GetProjectsInDispatchQueueAsync(sak, site, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectsInDispatchQueueAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazily creates and caches the completion delegate for this operation.
            If (Me.GetProjectsInDispatchQueueOperationCompleted Is Nothing) Then
                Me.GetProjectsInDispatchQueueOperationCompleted = AddressOf Me.OnGetProjectsInDispatchQueueOperationCompleted
            End If
            ' Completion is reported only through GetProjectsInDispatchQueueCompleted.
            Me.InvokeAsync("GetProjectsInDispatchQueue", New Object() {sak, site, tzStandardName}, Me.GetProjectsInDispatchQueueOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectsInDispatchQueueOperationCompleted(ByVal arg As Object)
            ' Skips building the event args when no handler is attached.
            If (Not (Me.GetProjectsInDispatchQueueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on unchanged; the dataset sits at index 0.
                RaiseEvent GetProjectsInDispatchQueueCompleted(Me, New GetProjectsInDispatchQueueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The underscores are part of the wire operation name. Renaming the function to a more
        ''' usual style would also require changing the Invoke strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Project_Resources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Project_Resources(ByVal sak As String, ByVal site As String, ByVal projcode As String) As System.Data.DataSet
            ' This operation takes projcode rather than projno. It is a separate parameter name on
            ' the wire, so it must not be renamed to match the other project calls.
            Dim results() As Object = Me.Invoke("Get_Project_Resources", New Object() {sak, site, projcode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_Project_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal projcode As String)
            ' Forwards Nothing as the user state.
            Me.Get_Project_ResourcesAsync(sak, site, projcode, Nothing)
        End Sub
        
        Public Overloads Sub Get_Project_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal projcode As String, ByVal userState As Object)
            ' Same lazy caching of the completion delegate as the other operations.
            If (Me.Get_Project_ResourcesOperationCompleted Is Nothing) Then
                Me.Get_Project_ResourcesOperationCompleted = AddressOf Me.OnGet_Project_ResourcesOperationCompleted
            End If
            ' Uses the same name string as the blocking call so that InvokeAsync finds the same
            ' method metadata.
            Me.InvokeAsync("Get_Project_Resources", New Object() {sak, site, projcode}, Me.Get_Project_ResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Project_ResourcesOperationCompleted(ByVal arg As Object)
            ' No subscribers means the result, and any error, is discarded.
            If (Not (Me.Get_Project_ResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Get_Project_ResourcesCompleted with the untouched results, error,
                ' cancellation flag and user state.
                RaiseEvent Get_Project_ResourcesCompleted(Me, New Get_Project_ResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectTicket(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal isPrint As Boolean) As System.Data.DataSet
            ' The fourth argument is a Boolean and is serialized as a Boolean element, not as
            ' text. Keep it in fourth position to match the parameter order.
            Dim results() As Object = Me.Invoke("GetProjectTicket", New Object() {sak, site, projno, isPrint})
            ' The result is returned as a DataSet whatever the value of isPrint. Any difference it
            ' makes lies in the content the server sends back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProjectTicketAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal isPrint As Boolean)
            ' Forwards Nothing as the user state, keeping isPrint as given.
            Me.GetProjectTicketAsync(sak, site, projno, isPrint, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectTicketAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal isPrint As Boolean, ByVal userState As Object)
            ' Same lazy caching of the completion delegate as the other operations.
            If (Me.GetProjectTicketOperationCompleted Is Nothing) Then
                Me.GetProjectTicketOperationCompleted = AddressOf Me.OnGetProjectTicketOperationCompleted
            End If
            ' The array mirrors the blocking call, including isPrint, so both forms send the same
            ' request.
            Me.InvokeAsync("GetProjectTicket", New Object() {sak, site, projno, isPrint}, Me.GetProjectTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectTicketOperationCompleted(ByVal arg As Object)
            ' No handler attached means the completed ticket request is ignored.
            If (Not (Me.GetProjectTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome for GetProjectTicketCompleted subscribers.
                RaiseEvent GetProjectTicketCompleted(Me, New GetProjectTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike GetProjectTicket, this archive call takes no isPrint flag. Its request therefore
        ''' has only three child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetArchiveProjectTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetArchiveProjectTicket(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' The three arguments are sent in signature order under the archive operation's name.
            Dim results() As Object = Me.Invoke("GetArchiveProjectTicket", New Object() {sak, site, projno})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetArchiveProjectTicketAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            ' Forwards Nothing as the user state.
            Me.GetArchiveProjectTicketAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetArchiveProjectTicketAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' Same lazy caching of the completion delegate as the other operations.
            If (Me.GetArchiveProjectTicketOperationCompleted Is Nothing) Then
                Me.GetArchiveProjectTicketOperationCompleted = AddressOf Me.OnGetArchiveProjectTicketOperationCompleted
            End If
            ' This is a separate operation from GetProjectTicketAsync and has its own callback and
            ' event.
            Me.InvokeAsync("GetArchiveProjectTicket", New Object() {sak, site, projno}, Me.GetArchiveProjectTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetArchiveProjectTicketOperationCompleted(ByVal arg As Object)
            ' The outcome is dropped when no handler is attached.
            If (Not (Me.GetArchiveProjectTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome for GetArchiveProjectTicketCompleted subscribers.
                RaiseEvent GetArchiveProjectTicketCompleted(Me, New GetArchiveProjectTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the only operation here that takes just sak and site, and one of two that return
        ''' a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllowProfileEdit", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllowProfileEdit(ByVal sak As String, ByVal site As String) As Boolean
            ' The request body carries exactly two child elements.
            Dim results() As Object = Me.Invoke("GetAllowProfileEdit", New Object() {sak, site})
            ' CBool turns a Nothing result into False, so a response without a value reads the
            ' same as an explicit False.
            Return CBool(results(0))
        End Function
        
        Public Overloads Sub GetAllowProfileEditAsync(ByVal sak As String, ByVal site As String)
            ' Forwards Nothing as the user state.
            Me.GetAllowProfileEditAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetAllowProfileEditAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Same lazy caching of the completion delegate as the other operations.
            If (Me.GetAllowProfileEditOperationCompleted Is Nothing) Then
                Me.GetAllowProfileEditOperationCompleted = AddressOf Me.OnGetAllowProfileEditOperationCompleted
            End If
            ' The Boolean is not converted here. Handlers find it in the Results array passed to
            ' the completion args.
            Me.InvokeAsync("GetAllowProfileEdit", New Object() {sak, site}, Me.GetAllowProfileEditOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllowProfileEditOperationCompleted(ByVal arg As Object)
            ' No subscribers means the answer is never seen.
            If (Not (Me.GetAllowProfileEditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome for GetAllowProfileEditCompleted subscribers.
                RaiseEvent GetAllowProfileEditCompleted(Me, New GetAllowProfileEditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Its signature matches GetProjectNotes exactly, so the action name and the Invoke string
        ''' are the only client-side difference between the two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetArchiveProjectNotes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetArchiveProjectNotes(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' A wrong operation name here would send a well-formed request for the live notes
            ' instead of the archived ones, or fail the metadata lookup.
            Dim results() As Object = Me.Invoke("GetArchiveProjectNotes", New Object() {sak, site, projno})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetArchiveProjectNotesAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            ' Forwards Nothing as the user state.
            Me.GetArchiveProjectNotesAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetArchiveProjectNotesAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' Same lazy caching of the completion delegate as the other operations.
            If (Me.GetArchiveProjectNotesOperationCompleted Is Nothing) Then
                Me.GetArchiveProjectNotesOperationCompleted = AddressOf Me.OnGetArchiveProjectNotesOperationCompleted
            End If
            ' This call has its own callback field, so archive and live notes requests running at
            ' the same time complete through separate events.
            Me.InvokeAsync("GetArchiveProjectNotes", New Object() {sak, site, projno}, Me.GetArchiveProjectNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetArchiveProjectNotesOperationCompleted(ByVal arg As Object)
            ' The outcome is dropped when no handler is attached.
            If (Not (Me.GetArchiveProjectNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome for GetArchiveProjectNotesCompleted subscribers.
                RaiseEvent GetArchiveProjectNotesCompleted(Me, New GetArchiveProjectNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Live counterpart of GetArchiveProjectNotes, with the same three parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectNotes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectNotes(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' The arguments are sent in signature order under the live operation's name.
            Dim results() As Object = Me.Invoke("GetProjectNotes", New Object() {sak, site, projno})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProjectNotesAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            ' Forwards Nothing as the user state.
            Me.GetProjectNotesAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectNotesAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' Same lazy caching of the completion delegate as the other operations.
            If (Me.GetProjectNotesOperationCompleted Is Nothing) Then
                Me.GetProjectNotesOperationCompleted = AddressOf Me.OnGetProjectNotesOperationCompleted
            End If
            ' The array mirrors the blocking call.
            Me.InvokeAsync("GetProjectNotes", New Object() {sak, site, projno}, Me.GetProjectNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectNotesOperationCompleted(ByVal arg As Object)
            ' No subscribers means the notes result is discarded.
            If (Not (Me.GetProjectNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome for GetProjectNotesCompleted subscribers.
                RaiseEvent GetProjectNotesCompleted(Me, New GetProjectNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Boolean intake parameter is part of the request, so the same project number with a
        ''' different intake value is a distinct request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectAttachments", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectAttachments(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal intake As Boolean) As System.Data.DataSet
            ' intake must stay fourth in the array to match its position in the signature.
            Dim results() As Object = Me.Invoke("GetProjectAttachments", New Object() {sak, site, projno, intake})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProjectAttachmentsAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal intake As Boolean)
            ' Forwards Nothing as the user state, keeping intake as given.
            Me.GetProjectAttachmentsAsync(sak, site, projno, intake, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectAttachmentsAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal intake As Boolean, ByVal userState As Object)
            ' Same lazy caching of the completion delegate as the other operations.
            If (Me.GetProjectAttachmentsOperationCompleted Is Nothing) Then
                Me.GetProjectAttachmentsOperationCompleted = AddressOf Me.OnGetProjectAttachmentsOperationCompleted
            End If
            ' The array mirrors the blocking call, including intake.
            Me.InvokeAsync("GetProjectAttachments", New Object() {sak, site, projno, intake}, Me.GetProjectAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectAttachmentsOperationCompleted(ByVal arg As Object)
            ' The outcome is dropped when no handler is attached.
            If (Not (Me.GetProjectAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome for GetProjectAttachmentsCompleted subscribers.
                RaiseEvent GetProjectAttachmentsCompleted(Me, New GetProjectAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Archive counterpart of GetProjectWorkflow, with an identical signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetArchiveProjectWorkflow", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetArchiveProjectWorkflow(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' As with the notes pair, only the operation name distinguishes this request from the
            ' live one.
            Dim results() As Object = Me.Invoke("GetArchiveProjectWorkflow", New Object() {sak, site, projno})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetArchiveProjectWorkflowAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            ' Forwards Nothing as the user state.
            Me.GetArchiveProjectWorkflowAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetArchiveProjectWorkflowAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' Same lazy caching of the completion delegate as the other operations.
            If (Me.GetArchiveProjectWorkflowOperationCompleted Is Nothing) Then
                Me.GetArchiveProjectWorkflowOperationCompleted = AddressOf Me.OnGetArchiveProjectWorkflowOperationCompleted
            End If
            ' This call has its own completion path, separate from GetProjectWorkflowAsync.
            Me.InvokeAsync("GetArchiveProjectWorkflow", New Object() {sak, site, projno}, Me.GetArchiveProjectWorkflowOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetArchiveProjectWorkflowOperationCompleted(ByVal arg As Object)
            ' No subscribers means the workflow result is discarded.
            If (Not (Me.GetArchiveProjectWorkflowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome for GetArchiveProjectWorkflowCompleted subscribers.
                RaiseEvent GetArchiveProjectWorkflowCompleted(Me, New GetArchiveProjectWorkflowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Live workflow query for a single project number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectWorkflow", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectWorkflow(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' The three arguments are sent in signature order.
            Dim results() As Object = Me.Invoke("GetProjectWorkflow", New Object() {sak, site, projno})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProjectWorkflowAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            ' Forwards Nothing as the user state.
            Me.GetProjectWorkflowAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectWorkflowAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' Same lazy caching of the completion delegate as the other operations.
            If (Me.GetProjectWorkflowOperationCompleted Is Nothing) Then
                Me.GetProjectWorkflowOperationCompleted = AddressOf Me.OnGetProjectWorkflowOperationCompleted
            End If
            ' The array mirrors the blocking call.
            Me.InvokeAsync("GetProjectWorkflow", New Object() {sak, site, projno}, Me.GetProjectWorkflowOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectWorkflowOperationCompleted(ByVal arg As Object)
            ' The outcome is dropped when no handler is attached.
            If (Not (Me.GetProjectWorkflowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome for GetProjectWorkflowCompleted subscribers.
                RaiseEvent GetProjectWorkflowCompleted(Me, New GetProjectWorkflowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the only operation here that sends data to be stored rather than queried, and it
        ''' has the longest request, with seven string children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertProjectNotes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertProjectNotes(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal comments As String, ByVal CreatedBy As String, ByVal user As String, ByVal url As String) As Boolean
            ' All seven arguments are strings, so nothing catches a swap between positions such as
            ' CreatedBy and user. The array order must exactly match the parameter order.
            Dim results() As Object = Me.Invoke("InsertProjectNotes", New Object() {sak, site, projno, comments, CreatedBy, user, url})
            ' CBool maps a Nothing result to False. A missing return value therefore looks the
            ' same to the caller as a reported False.
            Return CBool(results(0))
        End Function
        
        Public Overloads Sub InsertProjectNotesAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal comments As String, ByVal CreatedBy As String, ByVal user As String, ByVal url As String)
            ' Forwards all seven values and Nothing as the user state.
            Me.InsertProjectNotesAsync(sak, site, projno, comments, CreatedBy, user, url, Nothing)
        End Sub
        
        Public Overloads Sub InsertProjectNotesAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal comments As String, ByVal CreatedBy As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Same lazy caching of the completion delegate as the other operations.
            If (Me.InsertProjectNotesOperationCompleted Is Nothing) Then
                Me.InsertProjectNotesOperationCompleted = AddressOf Me.OnInsertProjectNotesOperationCompleted
            End If
            ' The array must stay in step with the blocking call. A reordering in only one place
            ' would make the two forms send different requests.
            Me.InvokeAsync("InsertProjectNotes", New Object() {sak, site, projno, comments, CreatedBy, user, url}, Me.InsertProjectNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertProjectNotesOperationCompleted(ByVal arg As Object)
            ' Without a handler, neither the Boolean outcome nor any error from the insert reaches
            ' the caller.
            If (Not (Me.InsertProjectNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results on, so a handler reads the Boolean from the first element
                ' of Results.
                RaiseEvent InsertProjectNotesCompleted(Me, New InsertProjectNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
