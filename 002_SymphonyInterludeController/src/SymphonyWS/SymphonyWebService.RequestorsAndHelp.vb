' Exposes a set of remote SOAP operations as methods on a SoapHttpClientProtocol subclass: client
' SLA lookup, personnel and projection checks, requestor and help record maintenance, application
' file and version queries, and job template copy and delete. Each operation has a blocking method
' that passes its arguments to Invoke and casts element 0 of the reply, plus two Async overloads.
' The short overload forwards Nothing as user state, and the long one builds the operation's
' completion callback once, stores it in a member and hands it to InvokeAsync. When the reply
' arrives, that callback unwraps InvokeCompletedEventArgs and raises the matching Completed event
' only if a handler is attached. The operation name string, the action attribute and the order of
' values in each argument array must stay in step with the method signature, because the base
' class finds the method by name and maps array slots to parameters by position.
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
        ''' Completion callback for the upload-help operation. The base class calls it through the
        ''' synchronization context captured when the async call started, so in a Windows Forms
        ''' caller the handlers run on the thread that began the call.
        ''' </summary>
        Private Sub OnUploadHelpOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field that Visual Basic creates for the UploadHelpCompleted
            ' event. With no subscriber, the reply and any error it carries are dropped without
            ' notice.
            If (Not (Me.UploadHelpCompletedEvent) Is Nothing) Then
                ' The base class passes the completion data as a plain Object, and this cast
                ' recovers its Results array, Error, Cancelled flag and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all four values unchanged, so a handler must check Error and Cancelled
                ' before it reads the result.
                RaiseEvent UploadHelpCompleted(Me, New UploadHelpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the SOAPAction header and the XML namespaces of request and response. Literal use
        ''' with Wrapped style sends each parameter as a child element of an element named after the
        ''' operation, so these values must match the server's service description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetClientSLA", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClientSLA(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal num_sets As Integer, ByVal num_originals As Integer, ByVal rush As Boolean) As Decimal
            ' Blocks until the reply arrives. A server fault comes back as a SoapException and a
            ' transport failure as a WebException. The six values must keep the signature's order,
            ' because slot k is written under the element name of parameter k.
            Dim results() As Object = Me.Invoke("GetClientSLA", New Object() {sak, site, jobtype, num_sets, num_originals, rush})
            ' Element 0 of the reply array holds the operation's return value. For example, a
            ' reply of 4.5 gives results = {4.5D}, and 4.5 is returned. Under Visual Basic
            ' conversion rules, a Nothing element would become 0D.
            Return CType(results(0),Decimal)
        End Function
        
        ''' <summary>
        ''' Overload without user state. Its result arrives only through the GetClientSLACompleted
        ''' event, so attach a handler before calling.
        ''' </summary>
        Public Overloads Sub GetClientSLAAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal num_sets As Integer, ByVal num_originals As Integer, ByVal rush As Boolean)
            Me.GetClientSLAAsync(sak, site, jobtype, num_sets, num_originals, rush, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is queued. The userState value comes back in the
        ''' completion arguments, so a caller with several calls outstanding can tell them apart or
        ''' pass it to CancelAsync.
        ''' </summary>
        Public Overloads Sub GetClientSLAAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal num_sets As Integer, ByVal num_originals As Integer, ByVal rush As Boolean, ByVal userState As Object)
            ' The delegate is created on the first async call and then reused for every later
            ' GetClientSLA call on this instance.
            If (Me.GetClientSLAOperationCompleted Is Nothing) Then
                Me.GetClientSLAOperationCompleted = AddressOf Me.OnGetClientSLAOperationCompleted
            End If
            ' Sends the same six-slot array as the blocking method, and the stored callback
            ' receives the outcome.
            Me.InvokeAsync("GetClientSLA", New Object() {sak, site, jobtype, num_sets, num_originals, rush}, Me.GetClientSLAOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the SLA reply, an error or a cancellation arrives, and turns the untyped
        ''' callback argument into the GetClientSLACompleted event.
        ''' </summary>
        Private Sub OnGetClientSLAOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the decimal result is discarded.
            If (Not (Me.GetClientSLACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args class receives the raw Results array. Reading the decimal from it
                ' is left to that class and to the handler.
                RaiseEvent GetClientSLACompleted(Me, New GetClientSLACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method to the server's IsValidPersonnel operation. Renaming the method without
        ''' also changing the name string in Invoke breaks the lookup in the base class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsValidPersonnel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsValidPersonnel(ByVal sak As String, ByVal site As String, ByVal payroll_id As String) As Boolean
            ' Sends three values: sak, site and payroll_id.
            Dim results() As Object = Me.Invoke("IsValidPersonnel", New Object() {sak, site, payroll_id})
            ' Returns the Boolean carried in element 0. A Nothing element would convert to False,
            ' which looks the same as a negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with no user state.
        ''' </summary>
        Public Overloads Sub IsValidPersonnelAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String)
            Me.IsValidPersonnelAsync(sak, site, payroll_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a non-blocking IsValidPersonnel call, and IsValidPersonnelCompleted reports the
        ''' outcome.
        ''' </summary>
        Public Overloads Sub IsValidPersonnelAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal userState As Object)
            ' Creates the completion delegate once and stores it in a member, so repeated calls
            ' add no new delegates.
            If (Me.IsValidPersonnelOperationCompleted Is Nothing) Then
                Me.IsValidPersonnelOperationCompleted = AddressOf Me.OnIsValidPersonnelOperationCompleted
            End If
            ' The array must match the blocking method's array slot for slot, because both are
            ' serialized against the same parameter list.
            Me.InvokeAsync("IsValidPersonnel", New Object() {sak, site, payroll_id}, Me.IsValidPersonnelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for IsValidPersonnel, reached through the base class's asynchronous
        ''' machinery.
        ''' </summary>
        Private Sub OnIsValidPersonnelOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.IsValidPersonnelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results with error, cancel and state information for the handler.
                RaiseEvent IsValidPersonnelCompleted(Me, New IsValidPersonnelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method to the IsClientProjectionEnabled operation. It takes only the two
        ''' values that open every call in this file: sak and site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsClientProjectionEnabled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsClientProjectionEnabled(ByVal sak As String, ByVal site As String) As Boolean
            ' Sends a two-element array, {sak, site}, and waits for the reply.
            Dim results() As Object = Me.Invoke("IsClientProjectionEnabled", New Object() {sak, site})
            ' Element 0 holds the flag. A missing value would read as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short form of the async call with a Nothing user state.
        ''' </summary>
        Public Overloads Sub IsClientProjectionEnabledAsync(ByVal sak As String, ByVal site As String)
            Me.IsClientProjectionEnabledAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form. The answer is delivered through IsClientProjectionEnabledCompleted.
        ''' </summary>
        Public Overloads Sub IsClientProjectionEnabledAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate is assigned only when the member is still empty.
            If (Me.IsClientProjectionEnabledOperationCompleted Is Nothing) Then
                Me.IsClientProjectionEnabledOperationCompleted = AddressOf Me.OnIsClientProjectionEnabledOperationCompleted
            End If
            ' Queues the request and returns at once.
            Me.InvokeAsync("IsClientProjectionEnabled", New Object() {sak, site}, Me.IsClientProjectionEnabledOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class completion data into the IsClientProjectionEnabledCompleted
        ''' event.
        ''' </summary>
        Private Sub OnIsClientProjectionEnabledOperationCompleted(ByVal arg As Object)
            ' Does nothing if no handler has subscribed.
            If (Not (Me.IsClientProjectionEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsClientProjectionEnabledCompleted(Me, New IsClientProjectionEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method to the Delete_Requestors operation, which takes the same sak and site
        ''' values plus the requestor fields, url, user and rid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Requestors", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Requestors(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal last_name As String, ByVal first_name As String, ByVal url As String, ByVal user As String, ByVal rid As Integer) As Boolean
            ' The array has eight slots, and rid sits last at index 7. Inserting a value in the
            ' middle would shift every later field under the wrong element name.
            Dim results() As Object = Me.Invoke("Delete_Requestors", New Object() {sak, site, firmno, last_name, first_name, url, user, rid})
            ' The server's success flag comes back in element 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the nine-argument overload with no user state.
        ''' </summary>
        Public Overloads Sub Delete_RequestorsAsync(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal last_name As String, ByVal first_name As String, ByVal url As String, ByVal user As String, ByVal rid As Integer)
            Me.Delete_RequestorsAsync(sak, site, firmno, last_name, first_name, url, user, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous delete. Completion is reported through Delete_RequestorsCompleted.
        ''' </summary>
        Public Overloads Sub Delete_RequestorsAsync(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal last_name As String, ByVal first_name As String, ByVal url As String, ByVal user As String, ByVal rid As Integer, ByVal userState As Object)
            ' Creates the stored callback on first use.
            If (Me.Delete_RequestorsOperationCompleted Is Nothing) Then
                Me.Delete_RequestorsOperationCompleted = AddressOf Me.OnDelete_RequestorsOperationCompleted
            End If
            ' Passes the same eight values as the blocking form.
            Me.InvokeAsync("Delete_Requestors", New Object() {sak, site, firmno, last_name, first_name, url, user, rid}, Me.Delete_RequestorsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the requestor delete.
        ''' </summary>
        Private Sub OnDelete_RequestorsOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when nothing listens.
            If (Not (Me.Delete_RequestorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw results and status to the handler.
                RaiseEvent Delete_RequestorsCompleted(Me, New Delete_RequestorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method to Update_Requestors, which carries the full requestor record plus an
        ''' enabled flag, url, user and rid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Requestors", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Requestors(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal last_name As String, ByVal first_name As String, ByVal practicegroup As String, ByVal department As String, ByVal position As String, ByVal office As String, ByVal floor As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal enabled As Boolean, ByVal url As String, ByVal user As String, ByVal rid As Integer) As Boolean
            ' Seventeen slots in signature order: phone is index 10, phone_ext 11, email 12 and
            ' enabled 13. Swapping phone and phone_ext here would store each value in the other's
            ' field on the server, and the compiler would not catch it.
            Dim results() As Object = Me.Invoke("Update_Requestors", New Object() {sak, site, firmno, last_name, first_name, practicegroup, department, position, office, floor, phone, phone_ext, email, enabled, url, user, rid})
            ' Reads the server's Boolean result from element 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards every field plus a Nothing user state.
        ''' </summary>
        Public Overloads Sub Update_RequestorsAsync(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal last_name As String, ByVal first_name As String, ByVal practicegroup As String, ByVal department As String, ByVal position As String, ByVal office As String, ByVal floor As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal enabled As Boolean, ByVal url As String, ByVal user As String, ByVal rid As Integer)
            Me.Update_RequestorsAsync(sak, site, firmno, last_name, first_name, practicegroup, department, position, office, floor, phone, phone_ext, email, enabled, url, user, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking update. The 17 record values are followed by userState, which returns in
        ''' the completion arguments.
        ''' </summary>
        Public Overloads Sub Update_RequestorsAsync(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal last_name As String, ByVal first_name As String, ByVal practicegroup As String, ByVal department As String, ByVal position As String, ByVal office As String, ByVal floor As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal enabled As Boolean, ByVal url As String, ByVal user As String, ByVal rid As Integer, ByVal userState As Object)
            ' Builds the callback only on the first call and reuses it afterwards.
            If (Me.Update_RequestorsOperationCompleted Is Nothing) Then
                Me.Update_RequestorsOperationCompleted = AddressOf Me.OnUpdate_RequestorsOperationCompleted
            End If
            ' Must send the same slot order as the blocking Update_Requestors.
            Me.InvokeAsync("Update_Requestors", New Object() {sak, site, firmno, last_name, first_name, practicegroup, department, position, office, floor, phone, phone_ext, email, enabled, url, user, rid}, Me.Update_RequestorsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the requestor update.
        ''' </summary>
        Private Sub OnUpdate_RequestorsOperationCompleted(ByVal arg As Object)
            ' A missing subscriber means the result is not observed.
            If (Not (Me.Update_RequestorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes along the result array and the error and cancel status.
                RaiseEvent Update_RequestorsCompleted(Me, New Update_RequestorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method to GetRequestor. Unlike the other operations in this file, it returns a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRequestor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRequestor(ByVal sak As String, ByVal site As String, ByVal firmno As String) As System.Data.DataSet
            ' Sends sak, site and firmno.
            Dim results() As Object = Me.Invoke("GetRequestor", New Object() {sak, site, firmno})
            ' The base class deserializes the DataSet from the reply XML, and CType only changes
            ' its static type, so a Nothing reply stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the lookup with no user state.
        ''' </summary>
        Public Overloads Sub GetRequestorAsync(ByVal sak As String, ByVal site As String, ByVal firmno As String)
            Me.GetRequestorAsync(sak, site, firmno, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous lookup. The DataSet reaches the handler of GetRequestorCompleted.
        ''' </summary>
        Public Overloads Sub GetRequestorAsync(ByVal sak As String, ByVal site As String, ByVal firmno As String, ByVal userState As Object)
            ' Creates the callback once per instance.
            If (Me.GetRequestorOperationCompleted Is Nothing) Then
                Me.GetRequestorOperationCompleted = AddressOf Me.OnGetRequestorOperationCompleted
            End If
            ' Queues the three-value request.
            Me.InvokeAsync("GetRequestor", New Object() {sak, site, firmno}, Me.GetRequestorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GetRequestor.
        ''' </summary>
        Private Sub OnGetRequestorOperationCompleted(ByVal arg As Object)
            ' With no handler, the DataSet from the reply is discarded.
            If (Not (Me.GetRequestorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the raw result array that holds the DataSet.
                RaiseEvent GetRequestorCompleted(Me, New GetRequestorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method to Update_Help. It identifies the entry by helpid, with content, topic
        ''' and subtopic sent as separate fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Help", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Help(ByVal sak As String, ByVal site As String, ByVal helpid As String, ByVal content As String, ByVal topic As String, ByVal subtopic As String, ByVal helptext As String, ByVal url As String, ByVal user As String, ByVal rid As Integer) As Boolean
            ' Ten slots, with helpid at index 2 and helptext at index 6. All the string parameters
            ' share one type, so an ordering mistake here compiles but sends the wrong data.
            Dim results() As Object = Me.Invoke("Update_Help", New Object() {sak, site, helpid, content, topic, subtopic, helptext, url, user, rid})
            ' Success flag from element 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Update_HelpAsync(ByVal sak As String, ByVal site As String, ByVal helpid As String, ByVal content As String, ByVal topic As String, ByVal subtopic As String, ByVal helptext As String, ByVal url As String, ByVal user As String, ByVal rid As Integer)
            Me.Update_HelpAsync(sak, site, helpid, content, topic, subtopic, helptext, url, user, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking help update, reported through Update_HelpCompleted.
        ''' </summary>
        Public Overloads Sub Update_HelpAsync(ByVal sak As String, ByVal site As String, ByVal helpid As String, ByVal content As String, ByVal topic As String, ByVal subtopic As String, ByVal helptext As String, ByVal url As String, ByVal user As String, ByVal rid As Integer, ByVal userState As Object)
            ' Assigns the stored delegate on first use only.
            If (Me.Update_HelpOperationCompleted Is Nothing) Then
                Me.Update_HelpOperationCompleted = AddressOf Me.OnUpdate_HelpOperationCompleted
            End If
            ' Same ten values, in the same order as the blocking call.
            Me.InvokeAsync("Update_Help", New Object() {sak, site, helpid, content, topic, subtopic, helptext, url, user, rid}, Me.Update_HelpOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the help update.
        ''' </summary>
        Private Sub OnUpdate_HelpOperationCompleted(ByVal arg As Object)
            ' Skips the event without a listener.
            If (Not (Me.Update_HelpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results and status through.
                RaiseEvent Update_HelpCompleted(Me, New Update_HelpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method to Delete_Help. It sends no helpid and instead passes content, topic
        ''' and subtopic, so the server's matching depends on those three strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Help", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Help(ByVal sak As String, ByVal site As String, ByVal content As String, ByVal topic As String, ByVal subtopic As String, ByVal url As String, ByVal user As String, ByVal rid As Integer) As Boolean
            ' Eight slots, with content at index 2 and rid last.
            Dim results() As Object = Me.Invoke("Delete_Help", New Object() {sak, site, content, topic, subtopic, url, user, rid})
            ' Reads the delete result from element 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short overload with no user state.
        ''' </summary>
        Public Overloads Sub Delete_HelpAsync(ByVal sak As String, ByVal site As String, ByVal content As String, ByVal topic As String, ByVal subtopic As String, ByVal url As String, ByVal user As String, ByVal rid As Integer)
            Me.Delete_HelpAsync(sak, site, content, topic, subtopic, url, user, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous help delete, reported through Delete_HelpCompleted.
        ''' </summary>
        Public Overloads Sub Delete_HelpAsync(ByVal sak As String, ByVal site As String, ByVal content As String, ByVal topic As String, ByVal subtopic As String, ByVal url As String, ByVal user As String, ByVal rid As Integer, ByVal userState As Object)
            ' Lazily creates and keeps the callback delegate.
            If (Me.Delete_HelpOperationCompleted Is Nothing) Then
                Me.Delete_HelpOperationCompleted = AddressOf Me.OnDelete_HelpOperationCompleted
            End If
            ' Queues the eight-value request.
            Me.InvokeAsync("Delete_Help", New Object() {sak, site, content, topic, subtopic, url, user, rid}, Me.Delete_HelpOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the help delete.
        ''' </summary>
        Private Sub OnDelete_HelpOperationCompleted(ByVal arg As Object)
            ' Ignores the reply when nobody subscribed.
            If (Not (Me.Delete_HelpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the outcome to subscribers.
                RaiseEvent Delete_HelpCompleted(Me, New Delete_HelpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method to GetAppFileList, which takes only sak and returns an array of
        ''' strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAppFileList", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAppFileList(ByVal sak As String) As String()
            ' The request carries a single value.
            Dim results() As Object = Me.Invoke("GetAppFileList", New Object() {sak})
            ' A Nothing element stays Nothing after CType, so callers should check for it before
            ' iterating.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub GetAppFileListAsync(ByVal sak As String)
            Me.GetAppFileListAsync(sak, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking file list request, delivered through GetAppFileListCompleted.
        ''' </summary>
        Public Overloads Sub GetAppFileListAsync(ByVal sak As String, ByVal userState As Object)
            ' Creates the callback once.
            If (Me.GetAppFileListOperationCompleted Is Nothing) Then
                Me.GetAppFileListOperationCompleted = AddressOf Me.OnGetAppFileListOperationCompleted
            End If
            ' Sends the one-element array and returns immediately.
            Me.InvokeAsync("GetAppFileList", New Object() {sak}, Me.GetAppFileListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the file list.
        ''' </summary>
        Private Sub OnGetAppFileListOperationCompleted(ByVal arg As Object)
            ' Without a handler, the list is lost.
            If (Not (Me.GetAppFileListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results containing the string array.
                RaiseEvent GetAppFileListCompleted(Me, New GetAppFileListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method to GetAppVersion, which returns a single string for the given sak.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAppVersion", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAppVersion(ByVal sak As String) As String
            ' One-value request, blocking until the reply arrives.
            Dim results() As Object = Me.Invoke("GetAppVersion", New Object() {sak})
            ' Returns element 0 as a string. A Nothing element is returned as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub GetAppVersionAsync(ByVal sak As String)
            Me.GetAppVersionAsync(sak, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous version query, answered through GetAppVersionCompleted.
        ''' </summary>
        Public Overloads Sub GetAppVersionAsync(ByVal sak As String, ByVal userState As Object)
            ' Assigns the stored delegate the first time only.
            If (Me.GetAppVersionOperationCompleted Is Nothing) Then
                Me.GetAppVersionOperationCompleted = AddressOf Me.OnGetAppVersionOperationCompleted
            End If
            ' Queues the request.
            Me.InvokeAsync("GetAppVersion", New Object() {sak}, Me.GetAppVersionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the version query.
        ''' </summary>
        Private Sub OnGetAppVersionOperationCompleted(ByVal arg As Object)
            ' No subscriber means no notification.
            If (Not (Me.GetAppVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the raw result array and status.
                RaiseEvent GetAppVersionCompleted(Me, New GetAppVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method to DuplicateJobTemplate, which copies from a source site and job type
        ''' to a destination pair. The Override flag travels with the request, and its effect is
        ''' decided by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DuplicateJobTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DuplicateJobTemplate(ByVal sak As String, ByVal src_site As String, ByVal src_jobtype As String, ByVal dst_site As String, ByVal dst_jobtype As String, ByVal Override As Boolean, ByVal url As String, ByVal user As String) As Boolean
            ' Source values occupy slots 1 and 2, destination values slots 3 and 4, and Override
            ' slot 5. Swapping the source and destination pairs would still compile but would name
            ' the wrong template on each side.
            Dim results() As Object = Me.Invoke("DuplicateJobTemplate", New Object() {sak, src_site, src_jobtype, dst_site, dst_jobtype, Override, url, user})
            ' Element 0 carries the server's success flag.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with no user state.
        ''' </summary>
        Public Overloads Sub DuplicateJobTemplateAsync(ByVal sak As String, ByVal src_site As String, ByVal src_jobtype As String, ByVal dst_site As String, ByVal dst_jobtype As String, ByVal Override As Boolean, ByVal url As String, ByVal user As String)
            Me.DuplicateJobTemplateAsync(sak, src_site, src_jobtype, dst_site, dst_jobtype, Override, url, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking template copy, reported through DuplicateJobTemplateCompleted.
        ''' </summary>
        Public Overloads Sub DuplicateJobTemplateAsync(ByVal sak As String, ByVal src_site As String, ByVal src_jobtype As String, ByVal dst_site As String, ByVal dst_jobtype As String, ByVal Override As Boolean, ByVal url As String, ByVal user As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.DuplicateJobTemplateOperationCompleted Is Nothing) Then
                Me.DuplicateJobTemplateOperationCompleted = AddressOf Me.OnDuplicateJobTemplateOperationCompleted
            End If
            ' Same eight-slot order as the blocking call.
            Me.InvokeAsync("DuplicateJobTemplate", New Object() {sak, src_site, src_jobtype, dst_site, dst_jobtype, Override, url, user}, Me.DuplicateJobTemplateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the template copy.
        ''' </summary>
        Private Sub OnDuplicateJobTemplateOperationCompleted(ByVal arg As Object)
            ' Drops the result if no handler exists.
            If (Not (Me.DuplicateJobTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome to subscribers.
                RaiseEvent DuplicateJobTemplateCompleted(Me, New DuplicateJobTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the method to DeleteJobTemplate, which names the template by src_site and
        ''' src_jobtype, the same parameter names as the copy source.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteJobTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteJobTemplate(ByVal sak As String, ByVal src_site As String, ByVal src_jobtype As String, ByVal url As String, ByVal user As String) As Boolean
            ' Five values: sak, the site and job type pair, url and user.
            Dim results() As Object = Me.Invoke("DeleteJobTemplate", New Object() {sak, src_site, src_jobtype, url, user})
            ' Reads the delete result from element 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub DeleteJobTemplateAsync(ByVal sak As String, ByVal src_site As String, ByVal src_jobtype As String, ByVal url As String, ByVal user As String)
            Me.DeleteJobTemplateAsync(sak, src_site, src_jobtype, url, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous template delete, reported through DeleteJobTemplateCompleted.
        ''' </summary>
        Public Overloads Sub DeleteJobTemplateAsync(ByVal sak As String, ByVal src_site As String, ByVal src_jobtype As String, ByVal url As String, ByVal user As String, ByVal userState As Object)
            ' The delegate is built once and then kept.
            If (Me.DeleteJobTemplateOperationCompleted Is Nothing) Then
                Me.DeleteJobTemplateOperationCompleted = AddressOf Me.OnDeleteJobTemplateOperationCompleted
            End If
            ' Queues the five-value request.
            Me.InvokeAsync("DeleteJobTemplate", New Object() {sak, src_site, src_jobtype, url, user}, Me.DeleteJobTemplateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the template delete.
        ''' </summary>
        Private Sub OnDeleteJobTemplateOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a listener.
            If (Not (Me.DeleteJobTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw results, error and cancel status to the handler.
                RaiseEvent DeleteJobTemplateCompleted(Me, New DeleteJobTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
