' Wraps a set of remote SOAP operations as methods of a partial client proxy that inherits
' SoapHttpClientProtocol. These cover job ticket notes, audits and attachments, archiving of
' several record kinds, site defined reasons, and vendor and shipper contacts. Each operation
' follows the same three-part pattern: a blocking function that calls Invoke and casts the first
' returned value; an async overload pair that lazily caches a completion delegate in a field and
' calls InvokeAsync; and a private callback that rewraps InvokeCompletedEventArgs into an
' operation-specific args type and raises the matching Completed event. Callers must attach to a
' Completed event before starting the async call, because results reach them only through that
' event.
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
        ''' Completion callback handed to InvokeAsync for the Update_Vendor_Contact operation. The
        ''' framework calls it once the response arrives, the call fails, or it is cancelled, and it
        ''' turns that outcome into the public Update_Vendor_ContactCompleted event.
        ''' </summary>
        Private Sub OnUpdate_Vendor_ContactOperationCompleted(ByVal arg As Object)
            ' The test reads the event's hidden backing field, so no args object is built when
            ' nobody has subscribed. The call's result is then dropped without notice, which is
            ' why handlers must be attached before the async call is started.
            If (Not (Me.Update_Vendor_ContactCompletedEvent) Is Nothing) Then
                ' arg arrives typed as Object because the callback is a SendOrPostCallback; the
                ' cast holds because InvokeAsync passes InvokeCompletedEventArgs to the callback
                ' it is given.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the returned values in order, Error holds any exception from the
                ' call, and Cancelled marks a cancelled call. UserState is whatever the caller
                ' passed, which lets one handler tell overlapping calls apart.
                RaiseEvent Update_Vendor_ContactCompleted(Me, New Update_Vendor_ContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Vendor_Contact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Vendor_Contact(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Invoke sends the request and blocks until the response or a failure. It finds this
            ' function by the string name to read its SOAP attribute, so the string must stay
            ' equal to the function name. The array order must match the parameter order, because
            ' values are matched to parameters by position. A SOAP fault or transport error
            ' surfaces as an exception, not as a False result.
            Dim results() As Object = Me.Invoke("Delete_Vendor_Contact", New Object() {sak, site, code, contact, user, url, rid})
            ' results(0) is the deserialized return value; Option Strict Off lets this conversion
            ' to Boolean compile without an explicit late-bound helper.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_Vendor_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Convenience overload that passes Nothing as userState, so handlers see Nothing in
            ' UserState and cannot tell apart concurrent calls started this way.
            Me.Delete_Vendor_ContactAsync(sak, site, code, contact, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_Vendor_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The completion delegate is created once and kept in a field, so later calls reuse
            ' the same SendOrPostCallback instead of allocating a new one each time.
            If (Me.Delete_Vendor_ContactOperationCompleted Is Nothing) Then
                Me.Delete_Vendor_ContactOperationCompleted = AddressOf Me.OnDelete_Vendor_ContactOperationCompleted
            End If
            ' InvokeAsync returns at once, and the callback later runs through the synchronization
            ' context captured at this call, so in a UI application the Completed event arrives on
            ' the UI thread. This argument array must mirror the synchronous overload exactly.
            Me.InvokeAsync("Delete_Vendor_Contact", New Object() {sak, site, code, contact, user, url, rid}, Me.Delete_Vendor_ContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same rewrapping as the other callbacks: it does nothing without subscribers to
        ''' Delete_Vendor_ContactCompleted, and otherwise passes results, error, cancellation flag
        ''' and user state into Delete_Vendor_ContactCompletedEventArgs.
        ''' </summary>
        Private Sub OnDelete_Vendor_ContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.Delete_Vendor_ContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_Vendor_ContactCompleted(Me, New Delete_Vendor_ContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketNotes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketNotes(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' The four values become child elements of the wrapped request element, in this order;
            ' swapping jobno and tzStandardName would still compile, since both are strings, but
            ' would send each value under the other's name.
            Dim results() As Object = Me.Invoke("GetJobTicketNotes", New Object() {sak, site, jobno, tzStandardName})
            ' The DataSet is rebuilt from the XML response. If the response carries no value, the
            ' cast yields Nothing, so callers should check before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketNotesAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String)
            ' Forwards to the five-argument overload with no user state.
            Me.GetJobTicketNotesAsync(sak, site, jobno, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketNotesAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazily wires the notes callback, so only the first async notes call creates the
            ' delegate.
            If (Me.GetJobTicketNotesOperationCompleted Is Nothing) Then
                Me.GetJobTicketNotesOperationCompleted = AddressOf Me.OnGetJobTicketNotesOperationCompleted
            End If
            ' Starts the notes request without blocking; its DataSet reaches callers only through
            ' GetJobTicketNotesCompleted.
            Me.InvokeAsync("GetJobTicketNotes", New Object() {sak, site, jobno, tzStandardName}, Me.GetJobTicketNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketNotesOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the returned notes DataSet is discarded here.
            If (Not (Me.GetJobTicketNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTicketNotesCompleted(Me, New GetJobTicketNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketAudits", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketAudits(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Same call shape as GetJobTicketNotes, with only the operation name differing, so
            ' passing the wrong name string would compile and silently call the other operation.
            Dim results() As Object = Me.Invoke("GetJobTicketAudits", New Object() {sak, site, jobno, tzStandardName})
            ' The returned value is cast to DataSet; a missing value gives Nothing rather than an
            ' exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketAuditsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String)
            ' Forwards with a Nothing user state.
            Me.GetJobTicketAuditsAsync(sak, site, jobno, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketAuditsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' First async audits call creates and stores the callback; later calls reuse it.
            If (Me.GetJobTicketAuditsOperationCompleted Is Nothing) Then
                Me.GetJobTicketAuditsOperationCompleted = AddressOf Me.OnGetJobTicketAuditsOperationCompleted
            End If
            ' Non-blocking audits request; the outcome arrives through
            ' GetJobTicketAuditsCompleted.
            Me.InvokeAsync("GetJobTicketAudits", New Object() {sak, site, jobno, tzStandardName}, Me.GetJobTicketAuditsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketAuditsOperationCompleted(ByVal arg As Object)
            ' Skips building event args when nothing is subscribed to the audits event.
            If (Not (Me.GetJobTicketAuditsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTicketAuditsCompleted(Me, New GetJobTicketAuditsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketAttachments", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketAttachments(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Attachments use the same four arguments in the same order as notes and audits.
            Dim results() As Object = Me.Invoke("GetJobTicketAttachments", New Object() {sak, site, jobno, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketAttachmentsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String)
            ' Forwards with a Nothing user state.
            Me.GetJobTicketAttachmentsAsync(sak, site, jobno, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketAttachmentsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.GetJobTicketAttachmentsOperationCompleted Is Nothing) Then
                Me.GetJobTicketAttachmentsOperationCompleted = AddressOf Me.OnGetJobTicketAttachmentsOperationCompleted
            End If
            ' Non-blocking attachments request, completed through
            ' OnGetJobTicketAttachmentsOperationCompleted.
            Me.InvokeAsync("GetJobTicketAttachments", New Object() {sak, site, jobno, tzStandardName}, Me.GetJobTicketAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketAttachmentsOperationCompleted(ByVal arg As Object)
            ' With no subscribers the attachment results are dropped at this point.
            If (Not (Me.GetJobTicketAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTicketAttachmentsCompleted(Me, New GetJobTicketAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetArchiveTransactionRequest", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetArchiveTransactionRequest(ByVal sak As String) As System.Data.DataSet
            ' Only the sak value is sent; the one-element array is still needed because Invoke
            ' takes its parameters as an object array.
            Dim results() As Object = Me.Invoke("GetArchiveTransactionRequest", New Object() {sak})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetArchiveTransactionRequestAsync(ByVal sak As String)
            ' Forwards with a Nothing user state.
            Me.GetArchiveTransactionRequestAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetArchiveTransactionRequestAsync(ByVal sak As String, ByVal userState As Object)
            ' Caches the archive-request callback on first use.
            If (Me.GetArchiveTransactionRequestOperationCompleted Is Nothing) Then
                Me.GetArchiveTransactionRequestOperationCompleted = AddressOf Me.OnGetArchiveTransactionRequestOperationCompleted
            End If
            ' Sends the single argument without blocking; the DataSet comes back through
            ' GetArchiveTransactionRequestCompleted.
            Me.InvokeAsync("GetArchiveTransactionRequest", New Object() {sak}, Me.GetArchiveTransactionRequestOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetArchiveTransactionRequestOperationCompleted(ByVal arg As Object)
            ' Same subscriber check as the other callbacks before raising the event.
            If (Not (Me.GetArchiveTransactionRequestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetArchiveTransactionRequestCompleted(Me, New GetArchiveTransactionRequestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ArchiveJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ArchiveJobTicket(ByVal sak As String, ByVal rowid As String) As Boolean
            ' rowid is a String here, while other operations take an Integer rid, so the value
            ' travels as text.
            Dim results() As Object = Me.Invoke("ArchiveJobTicket", New Object() {sak, rowid})
            ' A True or False reply is converted from results(0); faults raise exceptions instead
            ' of producing False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ArchiveJobTicketAsync(ByVal sak As String, ByVal rowid As String)
            ' Forwards with a Nothing user state.
            Me.ArchiveJobTicketAsync(sak, rowid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ArchiveJobTicketAsync(ByVal sak As String, ByVal rowid As String, ByVal userState As Object)
            If (Me.ArchiveJobTicketOperationCompleted Is Nothing) Then
                Me.ArchiveJobTicketOperationCompleted = AddressOf Me.OnArchiveJobTicketOperationCompleted
            End If
            ' Archive job tickets run without blocking; success or failure is read from
            ' ArchiveJobTicketCompletedEventArgs.
            Me.InvokeAsync("ArchiveJobTicket", New Object() {sak, rowid}, Me.ArchiveJobTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnArchiveJobTicketOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached to ArchiveJobTicketCompleted.
            If (Not (Me.ArchiveJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ArchiveJobTicketCompleted(Me, New ArchiveJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ArchiveProject", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ArchiveProject(ByVal sak As String, ByVal rowid As String) As Boolean
            ' ArchiveProject takes the same sak and rowid pair as ArchiveJobTicket; only the
            ' operation name decides which archive runs on the server.
            Dim results() As Object = Me.Invoke("ArchiveProject", New Object() {sak, rowid})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ArchiveProjectAsync(ByVal sak As String, ByVal rowid As String)
            Me.ArchiveProjectAsync(sak, rowid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ArchiveProjectAsync(ByVal sak As String, ByVal rowid As String, ByVal userState As Object)
            ' Creates the project-archive callback once and keeps it in its field.
            If (Me.ArchiveProjectOperationCompleted Is Nothing) Then
                Me.ArchiveProjectOperationCompleted = AddressOf Me.OnArchiveProjectOperationCompleted
            End If
            Me.InvokeAsync("ArchiveProject", New Object() {sak, rowid}, Me.ArchiveProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnArchiveProjectOperationCompleted(ByVal arg As Object)
            ' Skips building event args when ArchiveProjectCompleted has no handlers.
            If (Not (Me.ArchiveProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ArchiveProjectCompleted(Me, New ArchiveProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ArchiveFeedBack", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ArchiveFeedBack(ByVal sak As String, ByVal rowid As String) As Boolean
            ' Same two-argument shape as the other archive calls, sent as the ArchiveFeedBack
            ' operation.
            Dim results() As Object = Me.Invoke("ArchiveFeedBack", New Object() {sak, rowid})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ArchiveFeedBackAsync(ByVal sak As String, ByVal rowid As String)
            Me.ArchiveFeedBackAsync(sak, rowid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ArchiveFeedBackAsync(ByVal sak As String, ByVal rowid As String, ByVal userState As Object)
            ' Lazily stores the feedback-archive callback for reuse.
            If (Me.ArchiveFeedBackOperationCompleted Is Nothing) Then
                Me.ArchiveFeedBackOperationCompleted = AddressOf Me.OnArchiveFeedBackOperationCompleted
            End If
            Me.InvokeAsync("ArchiveFeedBack", New Object() {sak, rowid}, Me.ArchiveFeedBackOperationCompleted, userState)
        End Sub
        
        Private Sub OnArchiveFeedBackOperationCompleted(ByVal arg As Object)
            ' The feedback result is discarded when no one listens to ArchiveFeedBackCompleted.
            If (Not (Me.ArchiveFeedBackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ArchiveFeedBackCompleted(Me, New ArchiveFeedBackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ArchiveQC", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ArchiveQC(ByVal sak As String, ByVal rowid As String) As Boolean
            ' Last of the archive calls with the sak and rowid shape; the name string must match
            ' the function name for Invoke to find its SOAP metadata.
            Dim results() As Object = Me.Invoke("ArchiveQC", New Object() {sak, rowid})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ArchiveQCAsync(ByVal sak As String, ByVal rowid As String)
            Me.ArchiveQCAsync(sak, rowid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ArchiveQCAsync(ByVal sak As String, ByVal rowid As String, ByVal userState As Object)
            ' Caches the QC-archive callback on first async use.
            If (Me.ArchiveQCOperationCompleted Is Nothing) Then
                Me.ArchiveQCOperationCompleted = AddressOf Me.OnArchiveQCOperationCompleted
            End If
            Me.InvokeAsync("ArchiveQC", New Object() {sak, rowid}, Me.ArchiveQCOperationCompleted, userState)
        End Sub
        
        Private Sub OnArchiveQCOperationCompleted(ByVal arg As Object)
            ' Same subscriber check as the other archive callbacks.
            If (Not (Me.ArchiveQCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ArchiveQCCompleted(Me, New ArchiveQCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteDefinedReasons", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteDefinedReasons(ByVal sak As String, ByVal site As String, ByVal reason As String) As System.Data.DataSet
            ' Sends site and reason as two separate string elements after sak, in this order.
            Dim results() As Object = Me.Invoke("GetSiteDefinedReasons", New Object() {sak, site, reason})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteDefinedReasonsAsync(ByVal sak As String, ByVal site As String, ByVal reason As String)
            ' Forwards with a Nothing user state.
            Me.GetSiteDefinedReasonsAsync(sak, site, reason, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteDefinedReasonsAsync(ByVal sak As String, ByVal site As String, ByVal reason As String, ByVal userState As Object)
            If (Me.GetSiteDefinedReasonsOperationCompleted Is Nothing) Then
                Me.GetSiteDefinedReasonsOperationCompleted = AddressOf Me.OnGetSiteDefinedReasonsOperationCompleted
            End If
            ' Non-blocking reasons lookup; the DataSet arrives through
            ' GetSiteDefinedReasonsCompleted.
            Me.InvokeAsync("GetSiteDefinedReasons", New Object() {sak, site, reason}, Me.GetSiteDefinedReasonsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteDefinedReasonsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the reasons DataSet is dropped here.
            If (Not (Me.GetSiteDefinedReasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteDefinedReasonsCompleted(Me, New GetSiteDefinedReasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteDefinedReason", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteDefinedReason(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal reason As String, ByVal user As String, ByVal page As String) As Boolean
            ' Six string values are sent in signature order; rguid and reason are both strings, so
            ' swapping them would compile but send each under the wrong element name.
            Dim results() As Object = Me.Invoke("DeleteSiteDefinedReason", New Object() {sak, site, rguid, reason, user, page})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteDefinedReasonAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal reason As String, ByVal user As String, ByVal page As String)
            ' Forwards all six values plus a Nothing user state.
            Me.DeleteSiteDefinedReasonAsync(sak, site, rguid, reason, user, page, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteDefinedReasonAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal reason As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            ' Creates the delete-reason callback once and reuses it afterwards.
            If (Me.DeleteSiteDefinedReasonOperationCompleted Is Nothing) Then
                Me.DeleteSiteDefinedReasonOperationCompleted = AddressOf Me.OnDeleteSiteDefinedReasonOperationCompleted
            End If
            Me.InvokeAsync("DeleteSiteDefinedReason", New Object() {sak, site, rguid, reason, user, page}, Me.DeleteSiteDefinedReasonOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSiteDefinedReasonOperationCompleted(ByVal arg As Object)
            ' Skips building event args when DeleteSiteDefinedReasonCompleted has no handlers.
            If (Not (Me.DeleteSiteDefinedReasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteSiteDefinedReasonCompleted(Me, New DeleteSiteDefinedReasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetShippersInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippersInfo(ByVal sak As String, ByVal rid As Integer) As System.Data.DataSet
            ' rid is an Integer boxed into the object array and serialized as a number, unlike the
            ' string rowid used by the archive calls.
            Dim results() As Object = Me.Invoke("GetShippersInfo", New Object() {sak, rid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetShippersInfoAsync(ByVal sak As String, ByVal rid As Integer)
            ' Forwards with a Nothing user state.
            Me.GetShippersInfoAsync(sak, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShippersInfoAsync(ByVal sak As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.GetShippersInfoOperationCompleted Is Nothing) Then
                Me.GetShippersInfoOperationCompleted = AddressOf Me.OnGetShippersInfoOperationCompleted
            End If
            ' Non-blocking shipper lookup; results come back through GetShippersInfoCompleted.
            Me.InvokeAsync("GetShippersInfo", New Object() {sak, rid}, Me.GetShippersInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShippersInfoOperationCompleted(ByVal arg As Object)
            ' The shipper DataSet is discarded when no handler is attached.
            If (Not (Me.GetShippersInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetShippersInfoCompleted(Me, New GetShippersInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Shippers_Contact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Shippers_Contact(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Fourteen values go out in exactly the signature order. Most are strings, so moving
            ' one, such as phone_ext next to phone, compiles cleanly but puts the data under the
            ' wrong element.
            Dim results() As Object = Me.Invoke("Update_Shippers_Contact", New Object() {sak, site, code, contact, address1, city, state, zip, phone, phone_ext, email, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_Shippers_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Forwards all fourteen values plus a Nothing user state.
            Me.Update_Shippers_ContactAsync(sak, site, code, contact, address1, city, state, zip, phone, phone_ext, email, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_Shippers_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The delegate stored here is OnUpdate_Shippers_ContactOperationCompleted, created on
            ' the first async call and reused after that.
            If (Me.Update_Shippers_ContactOperationCompleted Is Nothing) Then
                Me.Update_Shippers_ContactOperationCompleted = AddressOf Me.OnUpdate_Shippers_ContactOperationCompleted
            End If
            ' The array must repeat the synchronous overload's fourteen values in the same order;
            ' the reply comes back later through the cached callback.
            Me.InvokeAsync("Update_Shippers_Contact", New Object() {sak, site, code, contact, address1, city, state, zip, phone, phone_ext, email, user, url, rid}, Me.Update_Shippers_ContactOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
