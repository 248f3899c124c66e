' Client-side SOAP calls for a set of remote operations: resource offline times, help topics and
' help uploads, requestor records, a client service-level figure, a projection flag, application
' file lists and versions, and job-template copying. Each operation follows the same path. A
' blocking method packs its arguments into an Object array and calls Invoke. Two Async overloads
' route through InvokeAsync with a completion delegate that is cached the first time it is needed.
' A private handler then wraps the InvokeCompletedEventArgs into an operation-specific event-args
' object and raises the matching event. Each operation sends sak as its first argument. The only
' state shared between calls is the cached delegates and the connection settings inherited from
' SoapHttpClientProtocol.
Option Strict On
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
        Private Sub OnResource_Offline_TimesOperationCompleted(ByVal arg As Object)
            ' Completion handler for an asynchronous call started elsewhere in this class. The
            ' hidden backing field of the Resource_Offline_TimesCompleted event is tested first.
            ' When nobody has subscribed, the completion is dropped, and any error it carries is
            ' not reported anywhere.
            If (Not (Me.Resource_Offline_TimesCompletedEvent) Is Nothing) Then
                ' The argument is typed as Object because InvokeAsync takes a SendOrPostCallback.
                ' The framework passes an InvokeCompletedEventArgs, so the cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. Results has the
                ' same layout as the array returned by a synchronous Invoke, with the return value
                ' at index 0.
                RaiseEvent Resource_Offline_TimesCompleted(Me, New Resource_Offline_TimesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Resource_Site_Offline_Times", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Resource_Site_Offline_Times(ByVal sak As String, ByVal site As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives. Under the wrapped literal
            ' style each array position becomes a child element named after the parameter at that
            ' position, so this order must match the signature. startTime and endTime travel as
            ' xml dateTime values, so their Kind decides whether an offset is written. A SOAP
            ' fault or transport failure surfaces as an exception here, not as a return value.
            Dim results() As Object = Me.Invoke("Resource_Site_Offline_Times", New Object() {sak, site, startTime, endTime, tzStandardName})
            ' Index 0 holds the deserialized return element. The CType is a reference conversion,
            ' so a reply with no return element gives Nothing, not an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Resource_Site_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String)
            ' Passes Nothing as userState. Completions from several such calls carry no state to
            ' tell them apart, so callers running calls concurrently should use the longer
            ' overload.
            Me.Resource_Site_Offline_TimesAsync(sak, site, startTime, endTime, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Resource_Site_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and kept in the field, so
            ' later calls reuse one instance. The assignment must come before InvokeAsync so the
            ' completion is routed to the handler below.
            If (Me.Resource_Site_Offline_TimesOperationCompleted Is Nothing) Then
                Me.Resource_Site_Offline_TimesOperationCompleted = AddressOf Me.OnResource_Site_Offline_TimesOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion is posted through the synchronization
            ' context captured during this call, so when started on a UI thread the event is
            ' raised back on that thread. userState rides along unchanged and reappears in the
            ' event args.
            Me.InvokeAsync("Resource_Site_Offline_Times", New Object() {sak, site, startTime, endTime, tzStandardName}, Me.Resource_Site_Offline_TimesOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnResource_Site_Offline_TimesOperationCompleted(ByVal arg As Object)
            ' No subscriber means the DataSet, or the exception from a failed call, is discarded
            ' silently.
            If (Not (Me.Resource_Site_Offline_TimesCompletedEvent) Is Nothing) Then
                ' The cast holds for the same reason as the other handlers: the framework passes
                ' an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) is the DataSet when the call succeeded. On failure, Error is set
                ' instead, and the handler receives both, leaving the checks to the event's
                ' subscriber.
                RaiseEvent Resource_Site_Offline_TimesCompleted(Me, New Resource_Site_Offline_TimesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UploadHelp", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadHelp(ByVal sak As String, ByVal fn As String, ByRef str As String) As Boolean
            ' str is sent as the third element, and the service also returns a value for it. The
            ' response array therefore has two slots: the return value first, then the updated
            ' str.
            Dim results() As Object = Me.Invoke("UploadHelp", New Object() {sak, fn, str})
            ' Index 1 is the returned value for the ByRef parameter. The caller's variable is
            ' overwritten before the Boolean is read, so the string passed in is replaced whether
            ' the call reports True or False.
            str = CType(results(1),String)
            ' The success flag sits at index 0. It is converted from Object to Boolean, so str has
            ' already been reassigned by the time the caller sees the result.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UploadHelpAsync(ByVal sak As String, ByVal fn As String, ByVal str As String)
            ' In the asynchronous path str is passed ByVal, so the caller's variable never
            ' changes. Any value the service sends back for it is available only through the
            ' Results array of the completion event.
            Me.UploadHelpAsync(sak, fn, str, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UploadHelpAsync(ByVal sak As String, ByVal fn As String, ByVal str As String, ByVal userState As Object)
            ' Same lazy delegate caching as the other operations. Each operation keeps its own
            ' field, so handlers never cross between operations.
            If (Me.UploadHelpOperationCompleted Is Nothing) Then
                Me.UploadHelpOperationCompleted = AddressOf Me.OnUploadHelpOperationCompleted
            End If
            ' The Object array is built fresh for every call. Changing str afterwards has no
            ' effect on the request already queued.
            Me.InvokeAsync("UploadHelp", New Object() {sak, fn, str}, Me.UploadHelpOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnUploadHelpOperationCompleted(ByVal arg As Object)
            ' Raised only when a handler is attached to UploadHelpCompleted.
            If (Not (Me.UploadHelpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries both slots, the Boolean at 0 and the returned str at 1, exactly
                ' as the synchronous version reads them.
                RaiseEvent UploadHelpCompleted(Me, New UploadHelpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetClientSLA", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClientSLA(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal num_sets As Integer, ByVal num_originals As Integer, ByVal rush As Boolean) As Decimal
            ' num_sets and num_originals are sent as integers and rush as a boolean, six elements
            ' in signature order. Swapping num_sets and num_originals would still compile, because
            ' both are Integer, but the values would then go under each other's element names.
            Dim results() As Object = Me.Invoke("GetClientSLA", New Object() {sak, site, jobtype, num_sets, num_originals, rush})
            ' The reply is read as Decimal, so the figure keeps the service's decimal precision
            ' without a detour through floating point.
            Return CType(results(0),Decimal)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetClientSLAAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal num_sets As Integer, ByVal num_originals As Integer, ByVal rush As Boolean)
            ' Forwards all six arguments unchanged and adds Nothing as userState.
            Me.GetClientSLAAsync(sak, site, jobtype, num_sets, num_originals, rush, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetClientSLAAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal num_sets As Integer, ByVal num_originals As Integer, ByVal rush As Boolean, ByVal userState As Object)
            ' First call creates the callback; later calls skip the assignment.
            If (Me.GetClientSLAOperationCompleted Is Nothing) Then
                Me.GetClientSLAOperationCompleted = AddressOf Me.OnGetClientSLAOperationCompleted
            End If
            ' The argument array mirrors the synchronous call element for element. Keeping the two
            ' in step matters because both target the same SOAP action named in the attribute
            ' above.
            Me.InvokeAsync("GetClientSLA", New Object() {sak, site, jobtype, num_sets, num_originals, rush}, Me.GetClientSLAOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnGetClientSLAOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to GetClientSLACompleted, the computed Decimal is lost.
            If (Not (Me.GetClientSLACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the raw Results array, and the Decimal is still boxed at
                ' index 0.
                RaiseEvent GetClientSLACompleted(Me, New GetClientSLACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsClientProjectionEnabled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsClientProjectionEnabled(ByVal sak As String, ByVal site As String) As Boolean
            ' Only sak and site are sent. The answer depends entirely on what the service returns
            ' for that pair.
            Dim results() As Object = Me.Invoke("IsClientProjectionEnabled", New Object() {sak, site})
            ' Index 0 is converted from Object to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsClientProjectionEnabledAsync(ByVal sak As String, ByVal site As String)
            ' Shorter overload, with no state to identify the call in the completion event.
            Me.IsClientProjectionEnabledAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsClientProjectionEnabledAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Caches the completion delegate for IsClientProjectionEnabled on first use.
            If (Me.IsClientProjectionEnabledOperationCompleted Is Nothing) Then
                Me.IsClientProjectionEnabledOperationCompleted = AddressOf Me.OnIsClientProjectionEnabledOperationCompleted
            End If
            ' Non-blocking counterpart of the synchronous method above, with the same two request
            ' elements.
            Me.InvokeAsync("IsClientProjectionEnabled", New Object() {sak, site}, Me.IsClientProjectionEnabledOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnIsClientProjectionEnabledOperationCompleted(ByVal arg As Object)
            ' Skips event construction entirely when no handler is attached.
            If (Not (Me.IsClientProjectionEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The boxed Boolean stays inside Results for the event args to expose.
                RaiseEvent IsClientProjectionEnabledCompleted(Me, New IsClientProjectionEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Requestors", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Requestors(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal last_name As String, ByVal first_name As String, ByVal url As String, ByVal user As String, ByVal rid As Integer) As Boolean
            ' Eight values go out, with rid as the only Integer and placed last. Nothing is
            ' checked locally, so empty or Nothing strings reach the service as sent, and whether
            ' anything was deleted is known only from the returned flag.
            Dim results() As Object = Me.Invoke("Delete_Requestors", New Object() {sak, site, firmno, last_name, first_name, url, user, rid})
            ' True or False comes straight from the reply's first slot.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_RequestorsAsync(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal last_name As String, ByVal first_name As String, ByVal url As String, ByVal user As String, ByVal rid As Integer)
            ' Adds Nothing as the ninth argument, userState, and keeps the other eight in order.
            Me.Delete_RequestorsAsync(sak, site, firmno, last_name, first_name, url, user, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_RequestorsAsync(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal last_name As String, ByVal first_name As String, ByVal url As String, ByVal user As String, ByVal rid As Integer, ByVal userState As Object)
            ' One delegate instance per client object serves every asynchronous delete.
            If (Me.Delete_RequestorsOperationCompleted Is Nothing) Then
                Me.Delete_RequestorsOperationCompleted = AddressOf Me.OnDelete_RequestorsOperationCompleted
            End If
            ' Start the remote delete without waiting. The outcome, including a failure, is only
            ' seen through Delete_RequestorsCompleted.
            Me.InvokeAsync("Delete_Requestors", New Object() {sak, site, firmno, last_name, first_name, url, user, rid}, Me.Delete_RequestorsOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnDelete_RequestorsOperationCompleted(ByVal arg As Object)
            ' An unhandled completion means the caller never learns whether the delete succeeded.
            If (Not (Me.Delete_RequestorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) holds the Boolean outcome when Error is Nothing.
                RaiseEvent Delete_RequestorsCompleted(Me, New Delete_RequestorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Requestors", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Requestors(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal last_name As String, ByVal first_name As String, ByVal practicegroup As String, ByVal department As String, ByVal position As String, ByVal office As String, ByVal floor As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal enabled As Boolean, ByVal url As String, ByVal user As String, ByVal rid As Integer) As Boolean
            ' Seventeen values, the longest request here. Position alone maps each value to its
            ' element name. For example, swapping phone and phone_ext in this array compiles
            ' cleanly, since both are String, yet sends each number under the other's element.
            ' Edit this array and the asynchronous one together with the signature.
            Dim results() As Object = Me.Invoke("Update_Requestors", New Object() {sak, site, firmno, last_name, first_name, practicegroup, department, position, office, floor, phone, phone_ext, email, enabled, url, user, rid})
            ' The service's success flag is read from the first slot.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_RequestorsAsync(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal last_name As String, ByVal first_name As String, ByVal practicegroup As String, ByVal department As String, ByVal position As String, ByVal office As String, ByVal floor As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal enabled As Boolean, ByVal url As String, ByVal user As String, ByVal rid As Integer)
            ' Repeats all seventeen arguments in the same order, then Nothing for userState.
            Me.Update_RequestorsAsync(sak, site, firmno, last_name, first_name, practicegroup, department, position, office, floor, phone, phone_ext, email, enabled, url, user, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_RequestorsAsync(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal last_name As String, ByVal first_name As String, ByVal practicegroup As String, ByVal department As String, ByVal position As String, ByVal office As String, ByVal floor As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal enabled As Boolean, ByVal url As String, ByVal user As String, ByVal rid As Integer, ByVal userState As Object)
            ' Lazily binds the Update_Requestors completion handler.
            If (Me.Update_RequestorsOperationCompleted Is Nothing) Then
                Me.Update_RequestorsOperationCompleted = AddressOf Me.OnUpdate_RequestorsOperationCompleted
            End If
            ' Must list the same seventeen values in the same order as the blocking call, because
            ' both post to one SOAP action.
            Me.InvokeAsync("Update_Requestors", New Object() {sak, site, firmno, last_name, first_name, practicegroup, department, position, office, floor, phone, phone_ext, email, enabled, url, user, rid}, Me.Update_RequestorsOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnUpdate_RequestorsOperationCompleted(ByVal arg As Object)
            ' Completion is ignored unless Update_RequestorsCompleted has a subscriber.
            If (Not (Me.Update_RequestorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results so the subscriber receives the Boolean outcome or the
                ' error.
                RaiseEvent Update_RequestorsCompleted(Me, New Update_RequestorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRequestor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRequestor(ByVal sak As String, ByVal site As String, ByVal firmno As String) As System.Data.DataSet
            ' The lookup is keyed by site and firmno alongside sak.
            Dim results() As Object = Me.Invoke("GetRequestor", New Object() {sak, site, firmno})
            ' Reference cast of the returned DataSet. If the reply has no return element, this
            ' yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRequestorAsync(ByVal sak As String, ByVal site As String, ByVal firmno As String)
            ' Convenience form with no userState.
            Me.GetRequestorAsync(sak, site, firmno, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRequestorAsync(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal userState As Object)
            ' Reuses one callback for every asynchronous lookup.
            If (Me.GetRequestorOperationCompleted Is Nothing) Then
                Me.GetRequestorOperationCompleted = AddressOf Me.OnGetRequestorOperationCompleted
            End If
            ' The DataSet arrives later through GetRequestorCompleted, not as a return value here.
            Me.InvokeAsync("GetRequestor", New Object() {sak, site, firmno}, Me.GetRequestorOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnGetRequestorOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the fetched DataSet is discarded.
            If (Not (Me.GetRequestorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet stays boxed in Results(0) for the event args.
                RaiseEvent GetRequestorCompleted(Me, New GetRequestorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Help", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Help(ByVal sak As String, ByVal site As String, ByVal helpid As String, ByVal content As String, ByVal topic As String, ByVal subtopic As String, ByVal helptext As String, ByVal url As String, ByVal user As String, ByVal rid As Integer) As Boolean
            ' Ten values, the first seven of them strings from sak through helptext. Exchanging
            ' topic and subtopic here would compile and silently store each under the other's
            ' name. The edit identifies its record with helpid, which Delete_Help does not send.
            Dim results() As Object = Me.Invoke("Update_Help", New Object() {sak, site, helpid, content, topic, subtopic, helptext, url, user, rid})
            ' The update outcome is reported only through this flag; there is no separate status
            ' code.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_HelpAsync(ByVal sak As String, ByVal site As String, ByVal helpid As String, ByVal content As String, ByVal topic As String, ByVal subtopic As String, ByVal helptext As String, ByVal url As String, ByVal user As String, ByVal rid As Integer)
            ' Appends Nothing as userState after rid.
            Me.Update_HelpAsync(sak, site, helpid, content, topic, subtopic, helptext, url, user, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_HelpAsync(ByVal sak As String, ByVal site As String, ByVal helpid As String, ByVal content As String, ByVal topic As String, ByVal subtopic As String, ByVal helptext As String, ByVal url As String, ByVal user As String, ByVal rid As Integer, ByVal userState As Object)
            ' Cache the completion delegate for Update_Help on its first asynchronous use.
            If (Me.Update_HelpOperationCompleted Is Nothing) Then
                Me.Update_HelpOperationCompleted = AddressOf Me.OnUpdate_HelpOperationCompleted
            End If
            ' Same ten elements, same order, as the blocking Update_Help.
            Me.InvokeAsync("Update_Help", New Object() {sak, site, helpid, content, topic, subtopic, helptext, url, user, rid}, Me.Update_HelpOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnUpdate_HelpOperationCompleted(ByVal arg As Object)
            ' The callback does nothing without an Update_HelpCompleted subscriber.
            If (Not (Me.Update_HelpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome, or the failure, on in the operation-specific args.
                RaiseEvent Update_HelpCompleted(Me, New Update_HelpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Help", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Help(ByVal sak As String, ByVal site As String, ByVal content As String, ByVal topic As String, ByVal subtopic As String, ByVal url As String, ByVal user As String, ByVal rid As Integer) As Boolean
            ' Eight values. Unlike Update_Help there is no helpid; the entry is addressed by
            ' content, topic and subtopic, so all three must match what the service holds.
            Dim results() As Object = Me.Invoke("Delete_Help", New Object() {sak, site, content, topic, subtopic, url, user, rid})
            ' The reply's Boolean shows whether the delete went through.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_HelpAsync(ByVal sak As String, ByVal site As String, ByVal content As String, ByVal topic As String, ByVal subtopic As String, ByVal url As String, ByVal user As String, ByVal rid As Integer)
            ' Shorter overload ending in Nothing for userState.
            Me.Delete_HelpAsync(sak, site, content, topic, subtopic, url, user, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_HelpAsync(ByVal sak As String, ByVal site As String, ByVal content As String, ByVal topic As String, ByVal subtopic As String, ByVal url As String, ByVal user As String, ByVal rid As Integer, ByVal userState As Object)
            ' One delegate per client instance for Delete_Help completions.
            If (Me.Delete_HelpOperationCompleted Is Nothing) Then
                Me.Delete_HelpOperationCompleted = AddressOf Me.OnDelete_HelpOperationCompleted
            End If
            ' Queues the delete and returns at once.
            Me.InvokeAsync("Delete_Help", New Object() {sak, site, content, topic, subtopic, url, user, rid}, Me.Delete_HelpOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnDelete_HelpOperationCompleted(ByVal arg As Object)
            ' No subscriber means no report, including for a failed delete.
            If (Not (Me.Delete_HelpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event args receive results exactly as InvokeAsync delivered them.
                RaiseEvent Delete_HelpCompleted(Me, New Delete_HelpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAppFileList", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAppFileList(ByVal sak As String) As String()
            ' The only argument is sak, so the returned list does not vary by site.
            Dim results() As Object = Me.Invoke("GetAppFileList", New Object() {sak})
            ' Casts the reply to a string array. When the reply carries no array element the
            ' result is Nothing, so callers should allow for both Nothing and a zero-length array.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAppFileListAsync(ByVal sak As String)
            ' Adds Nothing as userState.
            Me.GetAppFileListAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAppFileListAsync(ByVal sak As String, ByVal userState As Object)
            ' Binds the file-list completion handler once.
            If (Me.GetAppFileListOperationCompleted Is Nothing) Then
                Me.GetAppFileListOperationCompleted = AddressOf Me.OnGetAppFileListOperationCompleted
            End If
            ' A single-element request array, matching the blocking version.
            Me.InvokeAsync("GetAppFileList", New Object() {sak}, Me.GetAppFileListOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnGetAppFileListOperationCompleted(ByVal arg As Object)
            ' File list results go unused when GetAppFileListCompleted has no handler.
            If (Not (Me.GetAppFileListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string array remains inside Results(0).
                RaiseEvent GetAppFileListCompleted(Me, New GetAppFileListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAppVersion", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAppVersion(ByVal sak As String) As String
            ' Sends only sak; the version text comes back as a single string.
            Dim results() As Object = Me.Invoke("GetAppVersion", New Object() {sak})
            ' Reference cast, so a missing return element gives Nothing rather than an empty
            ' string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAppVersionAsync(ByVal sak As String)
            ' Forwards sak with Nothing as userState.
            Me.GetAppVersionAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAppVersionAsync(ByVal sak As String, ByVal userState As Object)
            ' Delegate for version completions is created once.
            If (Me.GetAppVersionOperationCompleted Is Nothing) Then
                Me.GetAppVersionOperationCompleted = AddressOf Me.OnGetAppVersionOperationCompleted
            End If
            ' Returns immediately; the version string arrives through GetAppVersionCompleted.
            Me.InvokeAsync("GetAppVersion", New Object() {sak}, Me.GetAppVersionOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnGetAppVersionOperationCompleted(ByVal arg As Object)
            ' Dropped when no handler is attached.
            If (Not (Me.GetAppVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The version string is handed on still boxed in Results.
                RaiseEvent GetAppVersionCompleted(Me, New GetAppVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DuplicateJobTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DuplicateJobTemplate(ByVal sak As String, ByVal src_site As String, ByVal src_jobtype As String, ByVal dst_site As String, ByVal dst_jobtype As String, ByVal Override As Boolean, ByVal url As String, ByVal user As String) As Boolean
            ' Copies from a source site and job type to a destination pair, with Override as the
            ' only Boolean among eight values. Exchanging src_jobtype and dst_jobtype in this
            ' array would compile, yet copy in the wrong direction.
            Dim results() As Object = Me.Invoke("DuplicateJobTemplate", New Object() {sak, src_site, src_jobtype, dst_site, dst_jobtype, Override, url, user})
            ' The outcome of the copy arrives as the reply's first slot.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DuplicateJobTemplateAsync(ByVal sak As String, ByVal src_site As String, ByVal src_jobtype As String, ByVal dst_site As String, ByVal dst_jobtype As String, ByVal Override As Boolean, ByVal url As String, ByVal user As String)
            ' Forwards the eight arguments and adds Nothing for userState.
            Me.DuplicateJobTemplateAsync(sak, src_site, src_jobtype, dst_site, dst_jobtype, Override, url, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DuplicateJobTemplateAsync(ByVal sak As String, ByVal src_site As String, ByVal src_jobtype As String, ByVal dst_site As String, ByVal dst_jobtype As String, ByVal Override As Boolean, ByVal url As String, ByVal user As String, ByVal userState As Object)
            ' Caches the completion delegate for template copies.
            If (Me.DuplicateJobTemplateOperationCompleted Is Nothing) Then
                Me.DuplicateJobTemplateOperationCompleted = AddressOf Me.OnDuplicateJobTemplateOperationCompleted
            End If
            ' Keep this array identical in order to the blocking call above, so source and
            ' destination stay on their own elements.
            Me.InvokeAsync("DuplicateJobTemplate", New Object() {sak, src_site, src_jobtype, dst_site, dst_jobtype, Override, url, user}, Me.DuplicateJobTemplateOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnDuplicateJobTemplateOperationCompleted(ByVal arg As Object)
            ' Without a DuplicateJobTemplateCompleted subscriber the copy's outcome is never seen.
            If (Not (Me.DuplicateJobTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the Boolean outcome, or the error, for subscribers of the event.
                RaiseEvent DuplicateJobTemplateCompleted(Me, New DuplicateJobTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
