' Wraps thirteen remote SOAP operations as client calls, each offered in a blocking form and an
' event-based asynchronous form. The blocking function passes its arguments to the inherited
' Invoke. Invoke serializes them into a document/literal wrapped request, waits for the reply and
' returns the deserialized values, and element 0 of those values is the operation's return value.
' The asynchronous overloads start the same request through InvokeAsync. When the request
' finishes, a private handler repackages the base-class completion data into an operation-specific
' event args object and raises that operation's Completed event. The only shared state is one
' lazily created completion delegate per operation, plus whatever handlers are subscribed to each
' event.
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
        ''' The SOAP action and both namespaces must match the server's service description exactly,
        ''' or the server will not recognise the request. Wrapped style puts one request element,
        ''' named after the operation, around one child element per parameter in declaration order.
        ''' Literal use sends the XML without SOAP-encoding type annotations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteTempFiles", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DeleteTempFiles(ByVal sak As String, ByVal basefile As String) As Boolean
            ' Invoke finds this method's serialization metadata by the name "DeleteTempFiles", so
            ' the string must equal the method's own name. It matches the array to the parameters
            ' by position. The call blocks the current thread until the reply arrives. A server
            ' fault surfaces as a SoapException and a transport failure as a WebException, so
            ' neither returns False.
            Dim results() As Object = Me.Invoke("DeleteTempFiles", New Object() {sak, basefile})
            ' Element 0 holds the deserialized return element, and CType unboxes it to Boolean.
            ' Out or ByRef parameters would follow at index 1 onward, but this operation has none.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Passing Nothing as userState means this call cannot later be singled out with
        ''' CancelAsync by a state object. Its completion event also carries no caller context.
        ''' </summary>
        Public Overloads Sub DeleteTempFilesAsync(ByVal sak As String, ByVal basefile As String)
            Me.DeleteTempFilesAsync(sak, basefile, Nothing)
        End Sub

        ''' <summary>
        ''' Returns as soon as the request is queued. The result arrives only through the
        ''' DeleteTempFilesCompleted event, so subscribe before calling.
        ''' </summary>
        Public Overloads Sub DeleteTempFilesAsync(ByVal sak As String, ByVal basefile As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and then reused,
            ' so repeated calls do not allocate a new delegate each time.
            If (Me.DeleteTempFilesOperationCompleted Is Nothing) Then
                Me.DeleteTempFilesOperationCompleted = AddressOf Me.OnDeleteTempFilesOperationCompleted
            End If
            ' The argument array must hold the same values in the same order as the blocking call.
            ' userState is handed back unchanged in the completion arguments, and it is the token
            ' CancelAsync uses to find this pending call.
            Me.InvokeAsync("DeleteTempFiles", New Object() {sak, basefile}, Me.DeleteTempFilesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' The base class runs this callback through the synchronization context captured when the
        ''' call started. In a UI application, that means the handler usually runs on the thread
        ''' that made the call.
        ''' </summary>
        Private Sub OnDeleteTempFilesOperationCompleted(ByVal arg As Object)
            ' Reads the hidden backing field that Visual Basic generates for the event. It is
            ' Nothing when no handler is attached, and in that case the result, including any
            ' error, is silently dropped.
            If (Not (Me.DeleteTempFilesCompletedEvent) Is Nothing) Then
                ' arg is always the completion object that the base class built for this call, so
                ' the cast holds as long as only InvokeAsync triggers this callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four pieces of completion data are copied across. When Error is set or
                ' Cancelled is True, handlers should check those first and not rely on the result.
                RaiseEvent DeleteTempFilesCompleted(Me, New DeleteTempFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same binding as the other operations; only the action name and the three parameters
        ''' differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteAttachedFile", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DeleteAttachedFile(ByVal sak As String, ByVal filepath As String, ByVal filename As String) As Boolean
            ' filepath and filename are both strings and are sent by position, so swapping them
            ' compiles cleanly but sends each value under the wrong element name.
            Dim results() As Object = Me.Invoke("DeleteAttachedFile", New Object() {sak, filepath, filename})
            ' A fault from the server throws instead of returning False, so callers need both a
            ' Try block and a check of the returned Boolean.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Same as the four-argument overload, but with no state object to tell concurrent
        ''' deletions apart when their completion events arrive.
        ''' </summary>
        Public Overloads Sub DeleteAttachedFileAsync(ByVal sak As String, ByVal filepath As String, ByVal filename As String)
            Me.DeleteAttachedFileAsync(sak, filepath, filename, Nothing)
        End Sub

        ''' <summary>
        ''' Pass a distinct userState for each file when several deletions run at once, so the
        ''' handler can tell which file a completion belongs to.
        ''' </summary>
        Public Overloads Sub DeleteAttachedFileAsync(ByVal sak As String, ByVal filepath As String, ByVal filename As String, ByVal userState As Object)
            ' Same lazy, one-time delegate setup as the other operations.
            If (Me.DeleteAttachedFileOperationCompleted Is Nothing) Then
                Me.DeleteAttachedFileOperationCompleted = AddressOf Me.OnDeleteAttachedFileOperationCompleted
            End If
            ' The array order must track the parameter list exactly, as in the blocking call.
            Me.InvokeAsync("DeleteAttachedFile", New Object() {sak, filepath, filename}, Me.DeleteAttachedFileOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once per completed asynchronous call, whether the call succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnDeleteAttachedFileOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, a failed deletion goes unnoticed, because the error only
            ' travels inside the event args.
            If (Not (Me.DeleteAttachedFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args are built here from the untyped Results array so handlers do not
                ' have to unbox element 0 themselves.
                RaiseEvent DeleteAttachedFileCompleted(Me, New DeleteAttachedFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' UID is capitalised here, but on the wire the element name comes from the parameter name,
        ''' so renaming the parameter changes the request XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/QueuePasswordReset", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function QueuePasswordReset(ByVal sak As String, ByVal site As String, ByVal UID As String) As Boolean
            ' The three strings are sent as site followed by UID, after sak. Callers must keep
            ' that order because nothing in the types catches a swap.
            Dim results() As Object = Me.Invoke("QueuePasswordReset", New Object() {sak, site, UID})
            ' Only the deserialized Boolean is returned; the method carries no other detail about
            ' the outcome.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Convenience overload; it forwards Nothing as the state object.
        ''' </summary>
        Public Overloads Sub QueuePasswordResetAsync(ByVal sak As String, ByVal site As String, ByVal UID As String)
            Me.QueuePasswordResetAsync(sak, site, UID, Nothing)
        End Sub

        ''' <summary>
        ''' The state object passed here comes back in QueuePasswordResetCompleted, so it is the
        ''' simplest way to carry the site and UID into the handler.
        ''' </summary>
        Public Overloads Sub QueuePasswordResetAsync(ByVal sak As String, ByVal site As String, ByVal UID As String, ByVal userState As Object)
            ' The delegate is assigned only once per proxy instance.
            If (Me.QueuePasswordResetOperationCompleted Is Nothing) Then
                Me.QueuePasswordResetOperationCompleted = AddressOf Me.OnQueuePasswordResetOperationCompleted
            End If
            ' The method name string is also used to find this operation's serialization metadata,
            ' so it must not drift from the function name.
            Me.InvokeAsync("QueuePasswordReset", New Object() {sak, site, UID}, Me.QueuePasswordResetOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Called by the base class on completion; it never throws for a server failure because the
        ''' failure is already captured in the completion data.
        ''' </summary>
        Private Sub OnQueuePasswordResetOperationCompleted(ByVal arg As Object)
            ' If nobody listens, the call's outcome is discarded.
            If (Not (Me.QueuePasswordResetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The outcome flows to subscribers with the original userState attached.
                RaiseEvent QueuePasswordResetCompleted(Me, New QueuePasswordResetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Five parameters: sak, src_site, dst_site, uid and URL.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DuplicateSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DuplicateSite(ByVal sak As String, ByVal src_site As String, ByVal dst_site As String, ByVal uid As String, ByVal URL As String) As Boolean
            ' src_site and dst_site have the same type, so an accidental swap would send the two
            ' sites under each other's element names with no compile-time warning.
            Dim results() As Object = Me.Invoke("DuplicateSite", New Object() {sak, src_site, dst_site, uid, URL})
            ' The Boolean from element 0 is returned as is; any server fault has already been
            ' thrown as an exception by Invoke.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Five-argument overload that forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub DuplicateSiteAsync(ByVal sak As String, ByVal src_site As String, ByVal dst_site As String, ByVal uid As String, ByVal URL As String)
            Me.DuplicateSiteAsync(sak, src_site, dst_site, uid, URL, Nothing)
        End Sub

        ''' <summary>
        ''' Long-running server work does not block the caller here; completion is reported through
        ''' DuplicateSiteCompleted.
        ''' </summary>
        Public Overloads Sub DuplicateSiteAsync(ByVal sak As String, ByVal src_site As String, ByVal dst_site As String, ByVal uid As String, ByVal URL As String, ByVal userState As Object)
            ' Lazy creation of the shared completion delegate.
            If (Me.DuplicateSiteOperationCompleted Is Nothing) Then
                Me.DuplicateSiteOperationCompleted = AddressOf Me.OnDuplicateSiteOperationCompleted
            End If
            ' The argument order must match the blocking call so the same request XML is produced.
            Me.InvokeAsync("DuplicateSite", New Object() {sak, src_site, dst_site, uid, URL}, Me.DuplicateSiteOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Translates the base completion data into the operation's typed event.
        ''' </summary>
        Private Sub OnDuplicateSiteOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is subscribed.
            If (Not (Me.DuplicateSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers see Error, Cancelled and the original userState together with the
                ' result.
                RaiseEvent DuplicateSiteCompleted(Me, New DuplicateSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes only sak and returns a Long, which travels as an XML long element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetMaxRequestLength", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetMaxRequestLength(ByVal sak As String) As Long
            ' A single-element array; the order still has to match the one declared parameter.
            Dim results() As Object = Me.Invoke("GetMaxRequestLength", New Object() {sak})
            ' CType unboxes the deserialized value to Long. The proxy does not interpret the
            ' number in any way.
            Return CType(results(0), Long)
        End Function

        ''' <summary>
        ''' Overload without a state object.
        ''' </summary>
        Public Overloads Sub GetMaxRequestLengthAsync(ByVal sak As String)
            Me.GetMaxRequestLengthAsync(sak, Nothing)
        End Sub

        ''' <summary>
        ''' The Long result reaches GetMaxRequestLengthCompleted rather than being returned from
        ''' this Sub.
        ''' </summary>
        Public Overloads Sub GetMaxRequestLengthAsync(ByVal sak As String, ByVal userState As Object)
            ' The delegate is created on first use and kept for the life of the proxy.
            If (Me.GetMaxRequestLengthOperationCompleted Is Nothing) Then
                Me.GetMaxRequestLengthOperationCompleted = AddressOf Me.OnGetMaxRequestLengthOperationCompleted
            End If
            ' Same operation name and argument order as the blocking call.
            Me.InvokeAsync("GetMaxRequestLength", New Object() {sak}, Me.GetMaxRequestLengthOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Invoked when the request ends, in any outcome.
        ''' </summary>
        Private Sub OnGetMaxRequestLengthOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the fetched value is lost.
            If (Not (Me.GetMaxRequestLengthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Long stays boxed in Results until the typed args expose it.
                RaiseEvent GetMaxRequestLengthCompleted(Me, New GetMaxRequestLengthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The buffer parameter carries an attribute that makes the byte array travel as base64
        ''' text, which grows it by a third. For example, a 3,000-byte chunk becomes 4,000
        ''' characters in the request body, before the SOAP envelope and the other elements are
        ''' added.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendChunkToClientFile", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function AppendChunkToClientFile(ByVal Sak As String, ByVal DestKey As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal buffer() As Byte, ByVal Offset As Long) As Boolean
            ' Offset is sent as a Long alongside the bytes; the proxy neither checks it nor
            ' derives it from the buffer length, so the caller must track it between chunks. For
            ' example, after sending chunks of 4,096 and 4,096 bytes starting at 0, the next
            ' Offset would be 8,192.
            Dim results() As Object = Me.Invoke("AppendChunkToClientFile", New Object() {Sak, DestKey, FileName, buffer, Offset})
            ' A fault thrown for one chunk stops that call only; the caller decides whether to
            ' resend the same Offset.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Forwards Nothing as userState, which makes it hard to match completions when several
        ''' chunks are in flight.
        ''' </summary>
        Public Overloads Sub AppendChunkToClientFileAsync(ByVal Sak As String, ByVal DestKey As String, ByVal FileName As String, ByVal buffer() As Byte, ByVal Offset As Long)
            Me.AppendChunkToClientFileAsync(Sak, DestKey, FileName, buffer, Offset, Nothing)
        End Sub

        ''' <summary>
        ''' When chunks are sent asynchronously they can complete in any order. Passing the offset
        ''' or chunk index as userState lets the handler see which chunk finished.
        ''' </summary>
        Public Overloads Sub AppendChunkToClientFileAsync(ByVal Sak As String, ByVal DestKey As String, ByVal FileName As String, ByVal buffer() As Byte, ByVal Offset As Long, ByVal userState As Object)
            ' One delegate serves every chunk upload made through this instance.
            If (Me.AppendChunkToClientFileOperationCompleted Is Nothing) Then
                Me.AppendChunkToClientFileOperationCompleted = AddressOf Me.OnAppendChunkToClientFileOperationCompleted
            End If
            ' The buffer reference goes into the argument array and is serialized when the request
            ' is sent, so it should not be refilled until the call completes.
            Me.InvokeAsync("AppendChunkToClientFile", New Object() {Sak, DestKey, FileName, buffer, Offset}, Me.AppendChunkToClientFileOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raised once per chunk.
        ''' </summary>
        Private Sub OnAppendChunkToClientFileOperationCompleted(ByVal arg As Object)
            ' Without a handler, a failed chunk is not reported anywhere.
            If (Not (Me.AppendChunkToClientFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Carries the chunk's Boolean together with the userState that identifies it.
                RaiseEvent AppendChunkToClientFileCompleted(Me, New AppendChunkToClientFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Two string parameters: sak and filename.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetFileSize", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetFileSize(ByVal sak As String, ByVal filename As String) As Long
            ' The filename is sent as given; the proxy does not alter it.
            Dim results() As Object = Me.Invoke("GetFileSize", New Object() {sak, filename})
            ' The size comes back as a Long, which covers files beyond two gigabytes.
            Return CType(results(0), Long)
        End Function

        ''' <summary>
        ''' Overload without a state object.
        ''' </summary>
        Public Overloads Sub GetFileSizeAsync(ByVal sak As String, ByVal filename As String)
            Me.GetFileSizeAsync(sak, filename, Nothing)
        End Sub

        ''' <summary>
        ''' The result is delivered through GetFileSizeCompleted.
        ''' </summary>
        Public Overloads Sub GetFileSizeAsync(ByVal sak As String, ByVal filename As String, ByVal userState As Object)
            ' Lazy one-time delegate setup.
            If (Me.GetFileSizeOperationCompleted Is Nothing) Then
                Me.GetFileSizeOperationCompleted = AddressOf Me.OnGetFileSizeOperationCompleted
            End If
            ' Same positional argument array as the blocking call.
            Me.InvokeAsync("GetFileSize", New Object() {sak, filename}, Me.GetFileSizeOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion bridge from the base class to the typed event.
        ''' </summary>
        Private Sub OnGetFileSizeOperationCompleted(ByVal arg As Object)
            ' Dropped silently when no handler is attached.
            If (Not (Me.GetFileSizeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Long stays in Results until the typed args expose it.
                RaiseEvent GetFileSizeCompleted(Me, New GetFileSizeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The return value carries the base64Binary attribute, so the reply's base64 text is
        ''' decoded back into bytes. The operation name, spelled Chuck, must be kept exactly as is,
        ''' because it is part of both the SOAP action and the Invoke lookup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/RetrieveChuckAttachedFile", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RetrieveChuckAttachedFile(ByVal sak As String, ByVal filename As String, ByVal numbytes As Long, ByVal offset As Long) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' numbytes is sent before offset, so both Long values are position-sensitive and a
            ' swap would not be caught by the compiler.
            Dim results() As Object = Me.Invoke("RetrieveChuckAttachedFile", New Object() {sak, filename, numbytes, offset})
            ' The decoded array may hold fewer bytes than numbytes requested; callers reading in a
            ' loop should advance offset by the returned length rather than by numbytes. For
            ' example, asking for 4,096 bytes at offset 8,192 and receiving 1,000 puts the next
            ' offset at 9,192.
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' Overload without a state object.
        ''' </summary>
        Public Overloads Sub RetrieveChuckAttachedFileAsync(ByVal sak As String, ByVal filename As String, ByVal numbytes As Long, ByVal offset As Long)
            Me.RetrieveChuckAttachedFileAsync(sak, filename, numbytes, offset, Nothing)
        End Sub

        ''' <summary>
        ''' Passing the offset as userState lets out-of-order chunk completions be placed correctly.
        ''' </summary>
        Public Overloads Sub RetrieveChuckAttachedFileAsync(ByVal sak As String, ByVal filename As String, ByVal numbytes As Long, ByVal offset As Long, ByVal userState As Object)
            ' One shared delegate per instance.
            If (Me.RetrieveChuckAttachedFileOperationCompleted Is Nothing) Then
                Me.RetrieveChuckAttachedFileOperationCompleted = AddressOf Me.OnRetrieveChuckAttachedFileOperationCompleted
            End If
            ' The order of the four arguments must match the blocking call exactly.
            Me.InvokeAsync("RetrieveChuckAttachedFile", New Object() {sak, filename, numbytes, offset}, Me.RetrieveChuckAttachedFileOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs for every chunk request once it ends.
        ''' </summary>
        Private Sub OnRetrieveChuckAttachedFileOperationCompleted(ByVal arg As Object)
            ' Without a handler, the downloaded bytes are discarded.
            If (Not (Me.RetrieveChuckAttachedFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The byte array stays in Results until the typed args expose it.
                RaiseEvent RetrieveChuckAttachedFileCompleted(Me, New RetrieveChuckAttachedFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Returns a DataSet, which the XML serializer rebuilds from the schema and data the reply
        ''' carries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJSDLayout", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetJSDLayout(ByVal sak As String, ByVal site As String, ByVal Role As String) As System.Data.DataSet
            ' site and Role are sent after sak in that order.
            Dim results() As Object = Me.Invoke("GetJSDLayout", New Object() {sak, site, Role})
            ' The cast fails at run time if the reply's first element is not a DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Overload without a state object.
        ''' </summary>
        Public Overloads Sub GetJSDLayoutAsync(ByVal sak As String, ByVal site As String, ByVal Role As String)
            Me.GetJSDLayoutAsync(sak, site, Role, Nothing)
        End Sub

        ''' <summary>
        ''' The DataSet arrives through GetJSDLayoutCompleted.
        ''' </summary>
        Public Overloads Sub GetJSDLayoutAsync(ByVal sak As String, ByVal site As String, ByVal Role As String, ByVal userState As Object)
            ' Lazy delegate setup, shared by all calls on this instance.
            If (Me.GetJSDLayoutOperationCompleted Is Nothing) Then
                Me.GetJSDLayoutOperationCompleted = AddressOf Me.OnGetJSDLayoutOperationCompleted
            End If
            ' Argument order as in the blocking call.
            Me.InvokeAsync("GetJSDLayout", New Object() {sak, site, Role}, Me.GetJSDLayoutOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion bridge to the typed event.
        ''' </summary>
        Private Sub OnGetJSDLayoutOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is subscribed.
            If (Not (Me.GetJSDLayoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet travels inside Results until the typed args expose it.
                RaiseEvent GetJSDLayoutCompleted(Me, New GetJSDLayoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' numrows is an Integer and travels as an XML int element, unlike the Long parameters used
        ''' by the file operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPopupSelections", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetPopupSelections(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal filter As String, ByVal numrows As Integer) As System.Data.DataSet
            ' filter and numrows follow popupcode; the proxy passes the filter text through
            ' unchanged.
            Dim results() As Object = Me.Invoke("GetPopupSelections", New Object() {sak, site, popupcode, filter, numrows})
            ' The rebuilt DataSet is returned as is.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Overload without a state object.
        ''' </summary>
        Public Overloads Sub GetPopupSelectionsAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal filter As String, ByVal numrows As Integer)
            Me.GetPopupSelectionsAsync(sak, site, popupcode, filter, numrows, Nothing)
        End Sub

        ''' <summary>
        ''' With userState, a handler can drop results from an older filter when requests overlap
        ''' while the user types.
        ''' </summary>
        Public Overloads Sub GetPopupSelectionsAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal filter As String, ByVal numrows As Integer, ByVal userState As Object)
            ' One delegate per instance, created lazily.
            If (Me.GetPopupSelectionsOperationCompleted Is Nothing) Then
                Me.GetPopupSelectionsOperationCompleted = AddressOf Me.OnGetPopupSelectionsOperationCompleted
            End If
            ' Same five positional arguments as the blocking call.
            Me.InvokeAsync("GetPopupSelections", New Object() {sak, site, popupcode, filter, numrows}, Me.GetPopupSelectionsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once per completed selection request.
        ''' </summary>
        Private Sub OnGetPopupSelectionsOperationCompleted(ByVal arg As Object)
            ' Without a handler, the result is dropped.
            If (Not (Me.GetPopupSelectionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the DataSet with the original userState.
                RaiseEvent GetPopupSelectionsCompleted(Me, New GetPopupSelectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Two string parameters; returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPopupConfigurationList", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetPopupConfigurationList(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' site follows sak in the array.
            Dim results() As Object = Me.Invoke("GetPopupConfigurationList", New Object() {sak, site})
            ' Unboxed straight to DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Overload without a state object.
        ''' </summary>
        Public Overloads Sub GetPopupConfigurationListAsync(ByVal sak As String, ByVal site As String)
            Me.GetPopupConfigurationListAsync(sak, site, Nothing)
        End Sub

        ''' <summary>
        ''' The result is delivered through GetPopupConfigurationListCompleted.
        ''' </summary>
        Public Overloads Sub GetPopupConfigurationListAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Lazy one-time delegate setup.
            If (Me.GetPopupConfigurationListOperationCompleted Is Nothing) Then
                Me.GetPopupConfigurationListOperationCompleted = AddressOf Me.OnGetPopupConfigurationListOperationCompleted
            End If
            ' Same argument order as the blocking call.
            Me.InvokeAsync("GetPopupConfigurationList", New Object() {sak, site}, Me.GetPopupConfigurationListOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Bridge from base completion data to the typed event.
        ''' </summary>
        Private Sub OnGetPopupConfigurationListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.GetPopupConfigurationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result, any error, the Cancelled flag and userState all reach subscribers
                ' together.
                RaiseEvent GetPopupConfigurationListCompleted(Me, New GetPopupConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Has the same eight string parameters, in the same order, as DeletePopupDisplayField.
        ''' Only the operation name decides which server action runs, so copying a call between the
        ''' two keeps compiling but targets the other action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeletePopupSearchonItem", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DeletePopupSearchonItem(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal source As String, ByVal caption As String, ByVal upfguid As String, ByVal user As String, ByVal url As String) As Boolean
            ' All eight values are strings, so the order of the array is the only thing that
            ' places each value under its element name.
            Dim results() As Object = Me.Invoke("DeletePopupSearchonItem", New Object() {sak, site, popupcode, source, caption, upfguid, user, url})
            ' The Boolean from element 0 is returned; a fault is thrown instead.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Overload without a state object.
        ''' </summary>
        Public Overloads Sub DeletePopupSearchonItemAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal source As String, ByVal caption As String, ByVal upfguid As String, ByVal user As String, ByVal url As String)
            Me.DeletePopupSearchonItemAsync(sak, site, popupcode, source, caption, upfguid, user, url, Nothing)
        End Sub

        ''' <summary>
        ''' Nine parameters with userState last; the first eight feed the array unchanged.
        ''' </summary>
        Public Overloads Sub DeletePopupSearchonItemAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal source As String, ByVal caption As String, ByVal upfguid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Lazy delegate setup.
            If (Me.DeletePopupSearchonItemOperationCompleted Is Nothing) Then
                Me.DeletePopupSearchonItemOperationCompleted = AddressOf Me.OnDeletePopupSearchonItemOperationCompleted
            End If
            ' Array order must follow the declaration exactly.
            Me.InvokeAsync("DeletePopupSearchonItem", New Object() {sak, site, popupcode, source, caption, upfguid, user, url}, Me.DeletePopupSearchonItemOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion bridge.
        ''' </summary>
        Private Sub OnDeletePopupSearchonItemOperationCompleted(ByVal arg As Object)
            ' Skipped without a subscriber.
            If (Not (Me.DeletePopupSearchonItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion fields to the typed event.
                RaiseEvent DeletePopupSearchonItemCompleted(Me, New DeletePopupSearchonItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same eight-parameter shape as DeletePopupSearchonItem; the action string and the names
        ''' passed to Invoke are what distinguish the two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeletePopupDisplayField", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DeletePopupDisplayField(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal source As String, ByVal caption As String, ByVal upfguid As String, ByVal user As String, ByVal url As String) As Boolean
            ' The operation name string selects both the serialization metadata and the remote
            ' action, so it must stay DeletePopupDisplayField.
            Dim results() As Object = Me.Invoke("DeletePopupDisplayField", New Object() {sak, site, popupcode, source, caption, upfguid, user, url})
            ' Returns the unboxed Boolean.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Overload without a state object.
        ''' </summary>
        Public Overloads Sub DeletePopupDisplayFieldAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal source As String, ByVal caption As String, ByVal upfguid As String, ByVal user As String, ByVal url As String)
            Me.DeletePopupDisplayFieldAsync(sak, site, popupcode, source, caption, upfguid, user, url, Nothing)
        End Sub

        ''' <summary>
        ''' The result reaches DeletePopupDisplayFieldCompleted with the supplied userState.
        ''' </summary>
        Public Overloads Sub DeletePopupDisplayFieldAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal source As String, ByVal caption As String, ByVal upfguid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Lazy one-time delegate setup.
            If (Me.DeletePopupDisplayFieldOperationCompleted Is Nothing) Then
                Me.DeletePopupDisplayFieldOperationCompleted = AddressOf Me.OnDeletePopupDisplayFieldOperationCompleted
            End If
            ' Eight positional string arguments, identical in order to the blocking call.
            Me.InvokeAsync("DeletePopupDisplayField", New Object() {sak, site, popupcode, source, caption, upfguid, user, url}, Me.DeletePopupDisplayFieldOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Final completion bridge, following the same pattern as every other operation.
        ''' </summary>
        Private Sub OnDeletePopupDisplayFieldOperationCompleted(ByVal arg As Object)
            ' Nothing happens when no handler is attached.
            If (Not (Me.DeletePopupDisplayFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args and raises the event.
                RaiseEvent DeletePopupDisplayFieldCompleted(Me, New DeletePopupDisplayFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
