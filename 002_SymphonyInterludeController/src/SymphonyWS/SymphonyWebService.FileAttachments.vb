' Client-side SOAP proxy calls for job file attachments, file deletion, password-reset queuing,
' site duplication, size queries, chunked file transfer, layout and popup data. Each operation
' follows one path. A blocking method passes its arguments positionally to Invoke and converts the
' first returned object. An Async overload without userState forwards Nothing. The full Async
' overload caches a completion delegate once per instance and calls InvokeAsync. A private handler
' then wraps the framework's InvokeCompletedEventArgs and raises the matching Completed event.
' Option Strict Off lets each CType conversion be resolved at run time.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS

    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        '''<remarks/>
        Public Overloads Sub GetMaxFileSizeAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and kept in an
            ' instance field, so later calls on the same proxy reuse it instead of allocating a
            ' new callback each time.
            If (Me.GetMaxFileSizeOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so the Completed event is raised
                ' by the same proxy object that started the request.
                Me.GetMaxFileSizeOperationCompleted = AddressOf Me.OnGetMaxFileSizeOperationCompleted
            End If
            ' The array order must match the operation's parameter order, because InvokeAsync
            ' serializes it positionally into elements named after those parameters. userState
            ' comes back unchanged in the event args, and CancelAsync uses it to pick the call to
            ' cancel.
            Me.InvokeAsync("GetMaxFileSize", New Object() {sak, site}, Me.GetMaxFileSizeOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' The framework calls this on the SynchronizationContext captured when InvokeAsync ran,
        ''' which on a UI thread means the UI thread. It runs for success, a server fault, and
        ''' cancellation alike.
        ''' </summary>
        Private Sub OnGetMaxFileSizeOperationCompleted(ByVal arg As Object)
            ' This tests the hidden delegate field that Visual Basic creates behind the event, so
            ' no event-args object is built when nobody has subscribed.
            If (Not (Me.GetMaxFileSizeCompletedEvent) Is Nothing) Then
                ' The callback signature takes Object, so the framework's completion data has to
                ' be cast back to its real type here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the decoded return values. Error and Cancelled are passed
                ' through so that a failed or cancelled call reaches the subscriber instead of
                ' being thrown on this thread.
                RaiseEvent GetMaxFileSizeCompleted(Me, New GetMaxFileSizeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/RecordJobFileAttachment", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub RecordJobFileAttachment(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal filepath As String, ByVal filename As String, ByVal user As String, ByVal app As String)
            ' This returns nothing, so the result array from Invoke is discarded. Invoke still
            ' blocks until the response arrives, and a SOAP fault from the server is thrown here
            ' as a SoapException.
            Me.Invoke("RecordJobFileAttachment", New Object() {sak, site, job_no, job_sub_no, filepath, filename, user, app})
        End Sub

        '''<remarks/>
        Public Overloads Sub RecordJobFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal filepath As String, ByVal filename As String, ByVal user As String, ByVal app As String)
            ' Forwards Nothing as userState. Callers using this overload cannot tell several
            ' outstanding attachment recordings apart in the Completed event, and cannot cancel
            ' one selectively.
            Me.RecordJobFileAttachmentAsync(sak, site, job_no, job_sub_no, filepath, filename, user, app, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub RecordJobFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal filepath As String, ByVal filename As String, ByVal user As String, ByVal app As String, ByVal userState As Object)
            ' This follows the same lazy-caching rule as the other operations. The handler is
            ' wired once and reused for every later recording on this proxy.
            If (Me.RecordJobFileAttachmentOperationCompleted Is Nothing) Then
                Me.RecordJobFileAttachmentOperationCompleted = AddressOf Me.OnRecordJobFileAttachmentOperationCompleted
            End If
            ' Sends the same eight values, in the same order, as the blocking
            ' RecordJobFileAttachment. Reordering job_no and job_sub_no here would put each value
            ' under the other's element name on the wire.
            Me.InvokeAsync("RecordJobFileAttachment", New Object() {sak, site, job_no, job_sub_no, filepath, filename, user, app}, Me.RecordJobFileAttachmentOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for attachment recording. The operation returns no value, so nothing
        ''' is read from invokeArgs.Results.
        ''' </summary>
        Private Sub OnRecordJobFileAttachmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.RecordJobFileAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The plain AsyncCompletedEventArgs is used because there is no result to expose.
                ' Subscribers learn only whether the call failed or was cancelled, and which
                ' userState it carried.
                RaiseEvent RecordJobFileAttachmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteJobFileAttachment", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub DeleteJobFileAttachment(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal filepath As String, ByVal filename As String, ByVal user As String, ByVal app As String)
            ' This mirrors RecordJobFileAttachment parameter for parameter. The only difference on
            ' the wire is the operation name, so passing the wrong string would silently perform
            ' the other action.
            Me.Invoke("DeleteJobFileAttachment", New Object() {sak, site, job_no, job_sub_no, filepath, filename, user, app})
        End Sub

        '''<remarks/>
        Public Overloads Sub DeleteJobFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal filepath As String, ByVal filename As String, ByVal user As String, ByVal app As String)
            ' Forwards to the userState overload with Nothing, exactly as the recording overload
            ' does.
            Me.DeleteJobFileAttachmentAsync(sak, site, job_no, job_sub_no, filepath, filename, user, app, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub DeleteJobFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal filepath As String, ByVal filename As String, ByVal user As String, ByVal app As String, ByVal userState As Object)
            ' Keeps its own cached delegate, separate from the recording one. Deletions and
            ' recordings therefore raise their own events.
            If (Me.DeleteJobFileAttachmentOperationCompleted Is Nothing) Then
                Me.DeleteJobFileAttachmentOperationCompleted = AddressOf Me.OnDeleteJobFileAttachmentOperationCompleted
            End If
            ' The operation name string, not the method name, selects the server action. It must
            ' match the blocking method's SOAP attribute.
            Me.InvokeAsync("DeleteJobFileAttachment", New Object() {sak, site, job_no, job_sub_no, filepath, filename, user, app}, Me.DeleteJobFileAttachmentOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for attachment deletion. It is reached only through the delegate
        ''' cached by DeleteJobFileAttachmentAsync.
        ''' </summary>
        Private Sub OnDeleteJobFileAttachmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteJobFileAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with recording, only error, cancellation and userState are reported, since
                ' there is no return value.
                RaiseEvent DeleteJobFileAttachmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAttachedFile", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Overloads Function GetAttachedFile(ByVal sak As String, ByVal rid As String) As String
            ' The two strings are sent as the sak and rid elements of the request.
            Dim results() As Object = Me.Invoke("GetAttachedFile", New Object() {sak, rid})
            ' results(0) is the single return value. CType to String leaves Nothing as Nothing, so
            ' callers must handle a missing value themselves.
            Return CType(results(0), String)
        End Function

        '''<remarks/>
        Public Overloads Sub GetAttachedFileAsync(ByVal sak As String, ByVal rid As String)
            ' Convenience overload with no userState. Concurrent calls made through it are
            ' indistinguishable in GetAttachedFileCompleted.
            Me.GetAttachedFileAsync(sak, rid, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub GetAttachedFileAsync(ByVal sak As String, ByVal rid As String, ByVal userState As Object)
            ' Caches the delegate so repeated downloads share one callback instance.
            If (Me.GetAttachedFileOperationCompleted Is Nothing) Then
                Me.GetAttachedFileOperationCompleted = AddressOf Me.OnGetAttachedFileOperationCompleted
            End If
            ' Argument order matches the blocking GetAttachedFile, so sak and rid reach the same
            ' elements either way.
            Me.InvokeAsync("GetAttachedFile", New Object() {sak, rid}, Me.GetAttachedFileOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for GetAttachedFile. The string result is taken from
        ''' invokeArgs.Results by the event-args class, not read here.
        ''' </summary>
        Private Sub OnGetAttachedFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAttachedFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed to the event-args class, which owns how the
                ' first element is exposed.
                RaiseEvent GetAttachedFileCompleted(Me, New GetAttachedFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteTempFiles", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Overloads Function DeleteTempFiles(ByVal sak As String, ByVal basefile As String) As Boolean
            ' basefile is the only value besides sak. What it selects on the server is decided
            ' entirely there.
            Dim results() As Object = Me.Invoke("DeleteTempFiles", New Object() {sak, basefile})
            ' With Option Strict Off, CType on a missing value yields False. A Nothing result is
            ' therefore indistinguishable from an explicit False reply.
            Return CType(results(0), Boolean)
        End Function

        '''<remarks/>
        Public Overloads Sub DeleteTempFilesAsync(ByVal sak As String, ByVal basefile As String)
            ' Forwards with Nothing as userState.
            Me.DeleteTempFilesAsync(sak, basefile, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub DeleteTempFilesAsync(ByVal sak As String, ByVal basefile As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused afterwards.
            If (Me.DeleteTempFilesOperationCompleted Is Nothing) Then
                Me.DeleteTempFilesOperationCompleted = AddressOf Me.OnDeleteTempFilesOperationCompleted
            End If
            ' The array matches the parameter list of DeleteTempFiles: sak, then basefile.
            Me.InvokeAsync("DeleteTempFiles", New Object() {sak, basefile}, Me.DeleteTempFilesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for temporary-file deletion.
        ''' </summary>
        Private Sub OnDeleteTempFilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteTempFilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome travels inside Results. If Error is set, the outcome is not
                ' meaningful.
                RaiseEvent DeleteTempFilesCompleted(Me, New DeleteTempFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteAttachedFile", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Overloads Function DeleteAttachedFile(ByVal sak As String, ByVal filepath As String, ByVal filename As String) As Boolean
            ' filepath and filename travel as separate elements. Any joining of the two is done by
            ' the server, not by this proxy.
            Dim results() As Object = Me.Invoke("DeleteAttachedFile", New Object() {sak, filepath, filename})
            ' Boolean conversion as in DeleteTempFiles: a Nothing result reads as False.
            Return CType(results(0), Boolean)
        End Function

        '''<remarks/>
        Public Overloads Sub DeleteAttachedFileAsync(ByVal sak As String, ByVal filepath As String, ByVal filename As String)
            ' Forwards with Nothing as userState.
            Me.DeleteAttachedFileAsync(sak, filepath, filename, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub DeleteAttachedFileAsync(ByVal sak As String, ByVal filepath As String, ByVal filename As String, ByVal userState As Object)
            ' Lazily wires the handler the first time this proxy deletes an attached file
            ' asynchronously.
            If (Me.DeleteAttachedFileOperationCompleted Is Nothing) Then
                Me.DeleteAttachedFileOperationCompleted = AddressOf Me.OnDeleteAttachedFileOperationCompleted
            End If
            ' The order sak, filepath, filename must stay aligned with DeleteAttachedFile's
            ' parameters.
            Me.InvokeAsync("DeleteAttachedFile", New Object() {sak, filepath, filename}, Me.DeleteAttachedFileOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for attached-file deletion.
        ''' </summary>
        Private Sub OnDeleteAttachedFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteAttachedFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancellation flag and userState are passed straight through,
                ' unchanged.
                RaiseEvent DeleteAttachedFileCompleted(Me, New DeleteAttachedFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/QueuePasswordReset", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Overloads Function QueuePasswordReset(ByVal sak As String, ByVal site As String, ByVal UID As String) As Boolean
            ' UID keeps its upper-case name because the request element takes its name from the
            ' parameter. Renaming the parameter would change the element the server receives.
            Dim results() As Object = Me.Invoke("QueuePasswordReset", New Object() {sak, site, UID})
            ' The returned Boolean is converted with CType, so Nothing becomes False.
            Return CType(results(0), Boolean)
        End Function

        '''<remarks/>
        Public Overloads Sub QueuePasswordResetAsync(ByVal sak As String, ByVal site As String, ByVal UID As String)
            ' Forwards with Nothing as userState.
            Me.QueuePasswordResetAsync(sak, site, UID, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub QueuePasswordResetAsync(ByVal sak As String, ByVal site As String, ByVal UID As String, ByVal userState As Object)
            ' One cached delegate serves every asynchronous password-reset request from this
            ' instance.
            If (Me.QueuePasswordResetOperationCompleted Is Nothing) Then
                Me.QueuePasswordResetOperationCompleted = AddressOf Me.OnQueuePasswordResetOperationCompleted
            End If
            ' sak, site, UID: the same order as the blocking call.
            Me.InvokeAsync("QueuePasswordReset", New Object() {sak, site, UID}, Me.QueuePasswordResetOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for QueuePasswordReset.
        ''' </summary>
        Private Sub OnQueuePasswordResetOperationCompleted(ByVal arg As Object)
            If (Not (Me.QueuePasswordResetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result is wrapped, not unpacked here.
                RaiseEvent QueuePasswordResetCompleted(Me, New QueuePasswordResetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DuplicateSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Overloads Function DuplicateSite(ByVal sak As String, ByVal src_site As String, ByVal dst_site As String, ByVal uid As String, ByVal URL As String) As Boolean
            ' For example, DuplicateSite(k, "A", "B", u, url) sends A under src_site and B under
            ' dst_site. Swapping the two array entries would send them the other way round.
            Dim results() As Object = Me.Invoke("DuplicateSite", New Object() {sak, src_site, dst_site, uid, URL})
            ' results(0) is converted to Boolean. A Nothing reply reads as False.
            Return CType(results(0), Boolean)
        End Function

        '''<remarks/>
        Public Overloads Sub DuplicateSiteAsync(ByVal sak As String, ByVal src_site As String, ByVal dst_site As String, ByVal uid As String, ByVal URL As String)
            ' Forwards with Nothing as userState.
            Me.DuplicateSiteAsync(sak, src_site, dst_site, uid, URL, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub DuplicateSiteAsync(ByVal sak As String, ByVal src_site As String, ByVal dst_site As String, ByVal uid As String, ByVal URL As String, ByVal userState As Object)
            ' Caches the handler delegate on first use.
            If (Me.DuplicateSiteOperationCompleted Is Nothing) Then
                Me.DuplicateSiteOperationCompleted = AddressOf Me.OnDuplicateSiteOperationCompleted
            End If
            ' The five values keep the blocking method's order, including URL as the last element.
            Me.InvokeAsync("DuplicateSite", New Object() {sak, src_site, dst_site, uid, URL}, Me.DuplicateSiteOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for DuplicateSite.
        ''' </summary>
        Private Sub OnDuplicateSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.DuplicateSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the full Results array to the event-args class for the subscriber.
                RaiseEvent DuplicateSiteCompleted(Me, New DuplicateSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetMaxRequestLength", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Overloads Function GetMaxRequestLength(ByVal sak As String) As Long
            ' sak is the only argument sent.
            Dim results() As Object = Me.Invoke("GetMaxRequestLength", New Object() {sak})
            ' CType to Long turns a Nothing result into 0. A caller using this value as a size
            ' bound must treat 0 as a possible reply.
            Return CType(results(0), Long)
        End Function

        '''<remarks/>
        Public Overloads Sub GetMaxRequestLengthAsync(ByVal sak As String)
            ' Forwards with Nothing as userState.
            Me.GetMaxRequestLengthAsync(sak, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub GetMaxRequestLengthAsync(ByVal sak As String, ByVal userState As Object)
            ' The delegate is created once and reused, like the other operations.
            If (Me.GetMaxRequestLengthOperationCompleted Is Nothing) Then
                Me.GetMaxRequestLengthOperationCompleted = AddressOf Me.OnGetMaxRequestLengthOperationCompleted
            End If
            ' A one-element array, because the operation has only the sak parameter.
            Me.InvokeAsync("GetMaxRequestLength", New Object() {sak}, Me.GetMaxRequestLengthOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for GetMaxRequestLength.
        ''' </summary>
        Private Sub OnGetMaxRequestLengthOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMaxRequestLengthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Long result stays inside Results until the event-args class exposes it.
                RaiseEvent GetMaxRequestLengthCompleted(Me, New GetMaxRequestLengthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendChunkToClientFile", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Overloads Function AppendChunkToClientFile(ByVal Sak As String, ByVal DestKey As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal buffer() As Byte, ByVal Offset As Long) As Boolean
            ' buffer is declared base64Binary, so each 3 bytes become 4 text characters in the
            ' XML. A 3000-byte chunk adds about 4000 characters to the request body. Offset is
            ' sent as a Long.
            Dim results() As Object = Me.Invoke("AppendChunkToClientFile", New Object() {Sak, DestKey, FileName, buffer, Offset})
            ' The Boolean reply is converted with CType, and Nothing becomes False.
            Return CType(results(0), Boolean)
        End Function

        '''<remarks/>
        Public Overloads Sub AppendChunkToClientFileAsync(ByVal Sak As String, ByVal DestKey As String, ByVal FileName As String, ByVal buffer() As Byte, ByVal Offset As Long)
            ' Forwards with Nothing as userState. When several chunks are sent at once through
            ' this overload, their completions cannot be matched to their offsets.
            Me.AppendChunkToClientFileAsync(Sak, DestKey, FileName, buffer, Offset, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub AppendChunkToClientFileAsync(ByVal Sak As String, ByVal DestKey As String, ByVal FileName As String, ByVal buffer() As Byte, ByVal Offset As Long, ByVal userState As Object)
            ' Wires the chunk-append handler once per proxy instance.
            If (Me.AppendChunkToClientFileOperationCompleted Is Nothing) Then
                Me.AppendChunkToClientFileOperationCompleted = AddressOf Me.OnAppendChunkToClientFileOperationCompleted
            End If
            ' The buffer reference goes into the argument array as is. Changing the array's
            ' contents before the request is serialized would change what is sent.
            Me.InvokeAsync("AppendChunkToClientFile", New Object() {Sak, DestKey, FileName, buffer, Offset}, Me.AppendChunkToClientFileOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for AppendChunkToClientFile.
        ''' </summary>
        Private Sub OnAppendChunkToClientFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendChunkToClientFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error and cancellation are forwarded together, so a failed chunk
                ' surfaces through Error rather than through a False result.
                RaiseEvent AppendChunkToClientFileCompleted(Me, New AppendChunkToClientFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetFileSize", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Overloads Function GetFileSize(ByVal sak As String, ByVal filename As String) As Long
            ' Only sak and filename are sent. The size is computed on the server.
            Dim results() As Object = Me.Invoke("GetFileSize", New Object() {sak, filename})
            ' Conversion to Long maps a Nothing result to 0, which looks the same as an empty
            ' file.
            Return CType(results(0), Long)
        End Function

        '''<remarks/>
        Public Overloads Sub GetFileSizeAsync(ByVal sak As String, ByVal filename As String)
            ' Forwards with Nothing as userState.
            Me.GetFileSizeAsync(sak, filename, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub GetFileSizeAsync(ByVal sak As String, ByVal filename As String, ByVal userState As Object)
            ' Caches the delegate the first time it is needed.
            If (Me.GetFileSizeOperationCompleted Is Nothing) Then
                Me.GetFileSizeOperationCompleted = AddressOf Me.OnGetFileSizeOperationCompleted
            End If
            ' The argument order matches GetFileSize.
            Me.InvokeAsync("GetFileSize", New Object() {sak, filename}, Me.GetFileSizeOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for GetFileSize.
        ''' </summary>
        Private Sub OnGetFileSizeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFileSizeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Long size stays in Results for the event-args class.
                RaiseEvent GetFileSizeCompleted(Me, New GetFileSizeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/RetrieveChuckAttachedFile", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Overloads Function RetrieveChuckAttachedFile(ByVal sak As String, ByVal filename As String, ByVal numbytes As Long, ByVal offset As Long) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' numbytes is sent before offset. Swapping them in the array would send the byte count
            ' as the offset. For example, (filename, 4096, 8192) asks for 4096 bytes starting at
            ' 8192.
            Dim results() As Object = Me.Invoke("RetrieveChuckAttachedFile", New Object() {sak, filename, numbytes, offset})
            ' The reply is base64 text that the serializer decodes back into bytes before CType. A
            ' Nothing reply stays Nothing rather than becoming an empty array.
            Return CType(results(0), Byte())
        End Function

        '''<remarks/>
        Public Overloads Sub RetrieveChuckAttachedFileAsync(ByVal sak As String, ByVal filename As String, ByVal numbytes As Long, ByVal offset As Long)
            ' Forwards with Nothing as userState. Overlapping chunk reads through this overload
            ' cannot be told apart on completion.
            Me.RetrieveChuckAttachedFileAsync(sak, filename, numbytes, offset, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub RetrieveChuckAttachedFileAsync(ByVal sak As String, ByVal filename As String, ByVal numbytes As Long, ByVal offset As Long, ByVal userState As Object)
            ' One cached delegate serves all asynchronous chunk reads from this instance.
            If (Me.RetrieveChuckAttachedFileOperationCompleted Is Nothing) Then
                Me.RetrieveChuckAttachedFileOperationCompleted = AddressOf Me.OnRetrieveChuckAttachedFileOperationCompleted
            End If
            ' The four values keep the blocking method's order: sak, filename, numbytes, offset.
            Me.InvokeAsync("RetrieveChuckAttachedFile", New Object() {sak, filename, numbytes, offset}, Me.RetrieveChuckAttachedFileOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for RetrieveChuckAttachedFile.
        ''' </summary>
        Private Sub OnRetrieveChuckAttachedFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetrieveChuckAttachedFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The byte array stays inside Results, so the event-args class decides how it is
                ' exposed.
                RaiseEvent RetrieveChuckAttachedFileCompleted(Me, New RetrieveChuckAttachedFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJSDLayout", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Overloads Function GetJSDLayout(ByVal sak As String, ByVal site As String, ByVal Role As String) As DataSet
            ' The three strings are sent as sak, site and Role elements. Role keeps its capital
            ' because the element name follows the parameter name.
            Dim results() As Object = Me.Invoke("GetJSDLayout", New Object() {sak, site, Role})
            ' The deserialized reply is cast to DataSet. Nothing passes through unchanged.
            Return CType(results(0), DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub GetJSDLayoutAsync(ByVal sak As String, ByVal site As String, ByVal Role As String)
            ' Forwards with Nothing as userState.
            Me.GetJSDLayoutAsync(sak, site, Role, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub GetJSDLayoutAsync(ByVal sak As String, ByVal site As String, ByVal Role As String, ByVal userState As Object)
            ' The handler is wired lazily, as for every other operation here.
            If (Me.GetJSDLayoutOperationCompleted Is Nothing) Then
                Me.GetJSDLayoutOperationCompleted = AddressOf Me.OnGetJSDLayoutOperationCompleted
            End If
            ' The argument order matches GetJSDLayout.
            Me.InvokeAsync("GetJSDLayout", New Object() {sak, site, Role}, Me.GetJSDLayoutOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for GetJSDLayout.
        ''' </summary>
        Private Sub OnGetJSDLayoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJSDLayoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet result travels in Results. Error is set instead when the call
                ' failed.
                RaiseEvent GetJSDLayoutCompleted(Me, New GetJSDLayoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPopupSelections", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Overloads Function GetPopupSelections(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal filter As String) As DataSet
            ' filter is sent as a plain string. Its meaning is defined only by the server.
            Dim results() As Object = Me.Invoke("GetPopupSelections", New Object() {sak, site, popupcode, filter})
            ' Cast to DataSet. A Nothing reply stays Nothing.
            Return CType(results(0), DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub GetPopupSelectionsAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal filter As String)
            ' Forwards with Nothing as userState, so completion events from this overload carry no
            ' caller state.
            Me.GetPopupSelectionsAsync(sak, site, popupcode, filter, Nothing)
        End Sub

    End Class

End Namespace
