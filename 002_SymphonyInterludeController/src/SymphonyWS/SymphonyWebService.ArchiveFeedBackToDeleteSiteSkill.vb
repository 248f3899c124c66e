' Exposes remote SOAP operations as methods on a client proxy, so callers can run each one either
' blocking or in the background. A blocking function passes its arguments to the inherited Invoke
' and casts the first reply value to a Boolean or a DataSet. Async overloads start the same call
' through InvokeAsync. A private callback turns the finished call into a typed Completed event for
' subscribers. Each operation's callback delegate is created on first async use and then kept in a
' field for reuse. Every argument array must list its values in the order of the method's own
' parameters.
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
        ''' Runs when an ArchiveProject call started through InvokeAsync finishes. InvokeAsync
        ''' passes this method as the callback, and the base class invokes it through the caller's
        ''' synchronization context.
        ''' </summary>
        Private Sub OnArchiveProjectOperationCompleted(ByVal arg As Object)
            ' ArchiveProjectCompletedEvent is the hidden backing field VB creates for the
            ' ArchiveProjectCompleted event. It is Nothing while no handler is attached, so a call
            ' that finishes with no listener is dropped without notice, even when it ended in an
            ' error.
            If (Not (Me.ArchiveProjectCompletedEvent) Is Nothing) Then
                ' The parameter is typed Object to fit the SendOrPostCallback signature. The base
                ' class hands in an InvokeCompletedEventArgs, so this cast holds for calls started
                ' through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, not just the first element, together with
                ' the error, the cancel flag and the caller's userState. The handler can therefore
                ' tell a failed call from a good one and match the event to the call that started
                ' it.
                RaiseEvent ArchiveProjectCompleted(Me, New ArchiveProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal use with Wrapped parameters sends the arguments as child elements of one wrapper
        ''' element named after the operation. Each element takes its parameter's name, so renaming
        ''' sak or rowid changes the request the service receives. The action and namespaces must
        ''' match what the service publishes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ArchiveFeedBack", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ArchiveFeedBack(ByVal sak As String, ByVal rowid As String) As Boolean
            ' Invoke looks up this method by the name string to read its SOAP attribute, so the
            ' string must equal the function's own name. The call blocks the thread until the
            ' reply arrives. A SOAP fault from the server surfaces as a SoapException, and a
            ' transport failure as a WebException.
            Dim results() As Object = Me.Invoke("ArchiveFeedBack", New Object() {sak, rowid})
            ' With no ByRef parameters, the reply array holds only the return element, so index 0
            ' is the result. If that element were ever Nothing, CType to Boolean yields False,
            ' which looks the same as a reply that said False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same as the three-argument overload, with Nothing as userState. Use the longer form when
        ''' several calls may be in flight and the Completed handler must tell them apart.
        ''' </summary>
        Public Overloads Sub ArchiveFeedBackAsync(ByVal sak As String, ByVal rowid As String)
            Me.ArchiveFeedBackAsync(sak, rowid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request has been started. The outcome arrives only through the
        ''' ArchiveFeedBackCompleted event, never as a return value.
        ''' </summary>
        Public Overloads Sub ArchiveFeedBackAsync(ByVal sak As String, ByVal rowid As String, ByVal userState As Object)
            ' The delegate is built on the first async call and cached in this field, so later
            ' calls reuse one SendOrPostCallback instead of allocating a new one each time.
            If (Me.ArchiveFeedBackOperationCompleted Is Nothing) Then
                Me.ArchiveFeedBackOperationCompleted = AddressOf Me.OnArchiveFeedBackOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context. In a Windows Forms caller,
            ' the callback and the event therefore run on the UI thread. The userState given here
            ' is the same key CancelAsync accepts to abort this particular call.
            Me.InvokeAsync("ArchiveFeedBack", New Object() {sak, rowid}, Me.ArchiveFeedBackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as the ArchiveProject callback. It raises ArchiveFeedBackCompleted only when
        ''' at least one handler is attached.
        ''' </summary>
        Private Sub OnArchiveFeedBackOperationCompleted(ByVal arg As Object)
            If (Not (Me.ArchiveFeedBackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean from the server travels inside Results;
                ' ArchiveFeedBackCompletedEventArgs takes that array along with the error and
                ' cancel state.
                RaiseEvent ArchiveFeedBackCompleted(Me, New ArchiveFeedBackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply carries a serialized DataSet, so the proxy rebuilds tables and rows on the
        ''' client from the schema and data the service returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteDefinedReasons", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteDefinedReasons(ByVal sak As String, ByVal site As String, ByVal reason As String) As System.Data.DataSet
            ' The arguments sak, site and reason go out in that order as three wrapper child
            ' elements.
            Dim results() As Object = Me.Invoke("GetSiteDefinedReasons", New Object() {sak, site, reason})
            ' If the reply element is empty, results(0) is Nothing and CType passes Nothing
            ' through. Callers should check for Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteDefinedReasonsAsync(ByVal sak As String, ByVal site As String, ByVal reason As String)
            Me.GetSiteDefinedReasonsAsync(sak, site, reason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-delegate pattern as the other async starters, with its own cached
        ''' field. Each operation's completions therefore reach only its own handler.
        ''' </summary>
        Public Overloads Sub GetSiteDefinedReasonsAsync(ByVal sak As String, ByVal site As String, ByVal reason As String, ByVal userState As Object)
            If (Me.GetSiteDefinedReasonsOperationCompleted Is Nothing) Then
                Me.GetSiteDefinedReasonsOperationCompleted = AddressOf Me.OnGetSiteDefinedReasonsOperationCompleted
            End If
            ' The name string here must match the synchronous GetSiteDefinedReasons, because
            ' InvokeAsync reads that method's SOAP metadata to build the request.
            Me.InvokeAsync("GetSiteDefinedReasons", New Object() {sak, site, reason}, Me.GetSiteDefinedReasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSiteDefinedReasonsCompleted. The DataSet sits in Results, and an error or
        ''' cancellation is carried alongside it in the same event args.
        ''' </summary>
        Private Sub OnGetSiteDefinedReasonsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteDefinedReasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteDefinedReasonsCompleted(Me, New GetSiteDefinedReasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The delete operations in this class share one parameter shape (sak, site, rguid, an item
        ''' value, user, page) and return a Boolean from the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteDefinedReason", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteDefinedReason(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal reason As String, ByVal user As String, ByVal page As String) As Boolean
            ' Six values are sent in declaration order. All are Strings, so swapping two of them
            ' still compiles but sends each value under the wrong element name.
            Dim results() As Object = Me.Invoke("DeleteSiteDefinedReason", New Object() {sak, site, rguid, reason, user, page})
            ' The Boolean is the server's own answer; a fault does not come back as False but is
            ' thrown by Invoke before this line runs.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteSiteDefinedReasonAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal reason As String, ByVal user As String, ByVal page As String)
            Me.DeleteSiteDefinedReasonAsync(sak, site, rguid, reason, user, page, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same argument list as the synchronous call, plus userState, which is not sent to the
        ''' server. It only comes back in the completed event args.
        ''' </summary>
        Public Overloads Sub DeleteSiteDefinedReasonAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal reason As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            If (Me.DeleteSiteDefinedReasonOperationCompleted Is Nothing) Then
                Me.DeleteSiteDefinedReasonOperationCompleted = AddressOf Me.OnDeleteSiteDefinedReasonOperationCompleted
            End If
            ' The array here must match the one in DeleteSiteDefinedReason element by element,
            ' since both calls read the same method's parameter metadata.
            Me.InvokeAsync("DeleteSiteDefinedReason", New Object() {sak, site, rguid, reason, user, page}, Me.DeleteSiteDefinedReasonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeleteSiteDefinedReasonCompleted when a subscriber exists; otherwise the finished
        ''' call and its result are discarded.
        ''' </summary>
        Private Sub OnDeleteSiteDefinedReasonOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteDefinedReasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteSiteDefinedReasonCompleted(Me, New DeleteSiteDefinedReasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' rid is an Integer, so it is serialized as a numeric element rather than as text like the
        ''' other identifiers in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetShippersInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippersInfo(ByVal sak As String, ByVal rid As Integer) As System.Data.DataSet
            ' The Integer is boxed into the Object array. Invoke serializes it by its declared
            ' parameter type, so passing 42 sends the element value 42.
            Dim results() As Object = Me.Invoke("GetShippersInfo", New Object() {sak, rid})
            ' As with the other DataSet results, an empty reply gives Nothing here rather than an
            ' empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetShippersInfoAsync(ByVal sak As String, ByVal rid As Integer)
            Me.GetShippersInfoAsync(sak, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own cached delegate field. Starting several GetShippersInfo calls at once is
        ''' easier to follow when each carries a distinct userState.
        ''' </summary>
        Public Overloads Sub GetShippersInfoAsync(ByVal sak As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.GetShippersInfoOperationCompleted Is Nothing) Then
                Me.GetShippersInfoOperationCompleted = AddressOf Me.OnGetShippersInfoOperationCompleted
            End If
            Me.InvokeAsync("GetShippersInfo", New Object() {sak, rid}, Me.GetShippersInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetShippersInfoCompleted with the reply array and state from the finished call.
        ''' </summary>
        Private Sub OnGetShippersInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetShippersInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetShippersInfoCompleted(Me, New GetShippersInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Twenty-one parameters become twenty-one child elements of the wrapper element, named
        ''' exactly as the parameters are. active is sent as an XML boolean and rid as an integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Shippers_Contact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Shippers_Contact(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal active As Boolean, ByVal text01 As String, ByVal text02 As String, ByVal text03 As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The array order must follow the signature exactly: active is the fifteenth value and
            ' rid the twenty-first. Inserting a parameter means updating this array, the async
            ' overloads and their arrays in step.
            Dim results() As Object = Me.Invoke("Update_Shippers_Contact", New Object() {sak, site, code, contact, address1, address2, address3, city, state, zip, phone, phone_ext, email, delivery, active, text01, text02, text03, user, url, rid})
            ' Returns the server's Boolean; a SOAP fault is thrown by Invoke instead of reaching
            ' this cast.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all twenty-one arguments unchanged and appends Nothing as the userState.
        ''' </summary>
        Public Overloads Sub Update_Shippers_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal active As Boolean, ByVal text01 As String, ByVal text02 As String, ByVal text03 As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Update_Shippers_ContactAsync(sak, site, code, contact, address1, address2, address3, city, state, zip, phone, phone_ext, email, delivery, active, text01, text02, text03, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' The overload with userState is the one that actually starts the call. The shorter
        ''' overload only forwards to it.
        ''' </summary>
        Public Overloads Sub Update_Shippers_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal active As Boolean, ByVal text01 As String, ByVal text02 As String, ByVal text03 As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.Update_Shippers_ContactOperationCompleted Is Nothing) Then
                Me.Update_Shippers_ContactOperationCompleted = AddressOf Me.OnUpdate_Shippers_ContactOperationCompleted
            End If
            ' This array repeats the one in Update_Shippers_Contact. The two must be kept
            ' identical, or the async path will send different data from the blocking path.
            Me.InvokeAsync("Update_Shippers_Contact", New Object() {sak, site, code, contact, address1, address2, address3, city, state, zip, phone, phone_ext, email, delivery, active, text01, text02, text03, user, url, rid}, Me.Update_Shippers_ContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Update_Shippers_ContactCompleted; with no subscriber attached, the outcome of the
        ''' update is not reported anywhere.
        ''' </summary>
        Private Sub OnUpdate_Shippers_ContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_Shippers_ContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_Shippers_ContactCompleted(Me, New Update_Shippers_ContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a subset of the update's identifying fields (site, code, contact, user, url, rid)
        ''' and none of the address or contact details.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Shipper_Contact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Shipper_Contact(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Seven values go out in signature order, ending with the Integer rid.
            Dim results() As Object = Me.Invoke("Delete_Shipper_Contact", New Object() {sak, site, code, contact, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Delete_Shipper_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Delete_Shipper_ContactAsync(sak, site, code, contact, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds OnDelete_Shipper_ContactOperationCompleted on first use, then starts the
        ''' background call with the same seven values.
        ''' </summary>
        Public Overloads Sub Delete_Shipper_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.Delete_Shipper_ContactOperationCompleted Is Nothing) Then
                Me.Delete_Shipper_ContactOperationCompleted = AddressOf Me.OnDelete_Shipper_ContactOperationCompleted
            End If
            ' The method name string ties this async call to the attributes on
            ' Delete_Shipper_Contact.
            Me.InvokeAsync("Delete_Shipper_Contact", New Object() {sak, site, code, contact, user, url, rid}, Me.Delete_Shipper_ContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Delete_Shipper_ContactCompleted carrying the Boolean reply, the error if any, and
        ''' the caller's userState.
        ''' </summary>
        Private Sub OnDelete_Shipper_ContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.Delete_Shipper_ContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_Shipper_ContactCompleted(Me, New Delete_Shipper_ContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' completed is a Date, so it is sent as an XML dateTime value that includes the time of
        ''' day, not only the calendar date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStatusJobPanelData", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatusJobPanelData(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String) As System.Data.DataSet
            ' The Date is boxed into the Object array alongside the three Strings; the order sak,
            ' site, completed, staff_id must match the signature.
            Dim results() As Object = Me.Invoke("GetStatusJobPanelData", New Object() {sak, site, completed, staff_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the five-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetStatusJobPanelDataAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String)
            Me.GetStatusJobPanelDataAsync(sak, site, completed, staff_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the lazy-binding pattern; the cached field is set once and never cleared.
        ''' </summary>
        Public Overloads Sub GetStatusJobPanelDataAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String, ByVal userState As Object)
            If (Me.GetStatusJobPanelDataOperationCompleted Is Nothing) Then
                Me.GetStatusJobPanelDataOperationCompleted = AddressOf Me.OnGetStatusJobPanelDataOperationCompleted
            End If
            ' Because the call finishes on another thread, the completed value passed here is
            ' boxed as a copy at call time; changing the caller's variable afterward does not
            ' affect the request.
            Me.InvokeAsync("GetStatusJobPanelData", New Object() {sak, site, completed, staff_id}, Me.GetStatusJobPanelDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetStatusJobPanelDataCompleted with the DataSet reply held in Results.
        ''' </summary>
        Private Sub OnGetStatusJobPanelDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStatusJobPanelDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStatusJobPanelDataCompleted(Me, New GetStatusJobPanelDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only sak and site and returns a DataSet, so its wrapper request has two child
        ''' elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSitePersonnelLevels", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSitePersonnelLevels(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetSitePersonnelLevels", New Object() {sak, site})
            ' An empty reply element yields Nothing, not an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSitePersonnelLevelsAsync(ByVal sak As String, ByVal site As String)
            Me.GetSitePersonnelLevelsAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches OnGetSitePersonnelLevelsOperationCompleted in its own field, so its completions
        ''' never reach another operation's handler.
        ''' </summary>
        Public Overloads Sub GetSitePersonnelLevelsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetSitePersonnelLevelsOperationCompleted Is Nothing) Then
                Me.GetSitePersonnelLevelsOperationCompleted = AddressOf Me.OnGetSitePersonnelLevelsOperationCompleted
            End If
            Me.InvokeAsync("GetSitePersonnelLevels", New Object() {sak, site}, Me.GetSitePersonnelLevelsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSitePersonnelLevelsCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnGetSitePersonnelLevelsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSitePersonnelLevelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSitePersonnelLevelsCompleted(Me, New GetSitePersonnelLevelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same delete shape as the other site deletes, with description in the item position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSitePersonnelLevels", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSitePersonnelLevels(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal description As String, ByVal user As String, ByVal page As String) As Boolean
            ' The six Strings are sent in order sak, site, rguid, description, user, page.
            Dim results() As Object = Me.Invoke("DeleteSitePersonnelLevels", New Object() {sak, site, rguid, description, user, page})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteSitePersonnelLevelsAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal description As String, ByVal user As String, ByVal page As String)
            Me.DeleteSitePersonnelLevelsAsync(sak, site, rguid, description, user, page, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState stays on the client and comes back only through the completed event args.
        ''' </summary>
        Public Overloads Sub DeleteSitePersonnelLevelsAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal description As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            If (Me.DeleteSitePersonnelLevelsOperationCompleted Is Nothing) Then
                Me.DeleteSitePersonnelLevelsOperationCompleted = AddressOf Me.OnDeleteSitePersonnelLevelsOperationCompleted
            End If
            ' The name string must equal DeleteSitePersonnelLevels so InvokeAsync finds that
            ' method's SOAP attribute.
            Me.InvokeAsync("DeleteSitePersonnelLevels", New Object() {sak, site, rguid, description, user, page}, Me.DeleteSitePersonnelLevelsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeleteSitePersonnelLevelsCompleted with the server's Boolean held in Results.
        ''' </summary>
        Private Sub OnDeleteSitePersonnelLevelsOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSitePersonnelLevelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteSitePersonnelLevelsCompleted(Me, New DeleteSitePersonnelLevelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only sak, with no site argument, so the request has one child element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteSkills", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteSkills(ByVal sak As String) As System.Data.DataSet
            ' A one-element array is still required, because Invoke always takes the parameters as
            ' an array.
            Dim results() As Object = Me.Invoke("GetSiteSkills", New Object() {sak})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteSkillsAsync(ByVal sak As String)
            Me.GetSiteSkillsAsync(sak, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds OnGetSiteSkillsOperationCompleted and starts the single-argument call.
        ''' </summary>
        Public Overloads Sub GetSiteSkillsAsync(ByVal sak As String, ByVal userState As Object)
            If (Me.GetSiteSkillsOperationCompleted Is Nothing) Then
                Me.GetSiteSkillsOperationCompleted = AddressOf Me.OnGetSiteSkillsOperationCompleted
            End If
            Me.InvokeAsync("GetSiteSkills", New Object() {sak}, Me.GetSiteSkillsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSiteSkillsCompleted; the DataSet is held in Results.
        ''' </summary>
        Private Sub OnGetSiteSkillsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteSkillsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteSkillsCompleted(Me, New GetSiteSkillsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' timeclockitem fills the item slot in the shared delete parameter shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteTimeClockItem", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteTimeClockItem(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal timeclockitem As String, ByVal user As String, ByVal page As String) As Boolean
            ' Six Strings are sent in signature order; the Boolean reply is read from index 0.
            Dim results() As Object = Me.Invoke("DeleteSiteTimeClockItem", New Object() {sak, site, rguid, timeclockitem, user, page})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteSiteTimeClockItemAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal timeclockitem As String, ByVal user As String, ByVal page As String)
            Me.DeleteSiteTimeClockItemAsync(sak, site, rguid, timeclockitem, user, page, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own cached delegate, as the other async starters do.
        ''' </summary>
        Public Overloads Sub DeleteSiteTimeClockItemAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal timeclockitem As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            If (Me.DeleteSiteTimeClockItemOperationCompleted Is Nothing) Then
                Me.DeleteSiteTimeClockItemOperationCompleted = AddressOf Me.OnDeleteSiteTimeClockItemOperationCompleted
            End If
            Me.InvokeAsync("DeleteSiteTimeClockItem", New Object() {sak, site, rguid, timeclockitem, user, page}, Me.DeleteSiteTimeClockItemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeleteSiteTimeClockItemCompleted when a subscriber exists.
        ''' </summary>
        Private Sub OnDeleteSiteTimeClockItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteTimeClockItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteSiteTimeClockItemCompleted(Me, New DeleteSiteTimeClockItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' skill fills the item slot in the shared delete parameter shape; the service returns a
        ''' Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteSkill", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteSkill(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal skill As String, ByVal user As String, ByVal page As String) As Boolean
            ' The array order sak, site, rguid, skill, user, page must match the signature; all
            ' six are Strings, so a misordering still compiles.
            Dim results() As Object = Me.Invoke("DeleteSiteSkill", New Object() {sak, site, rguid, skill, user, page})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteSiteSkillAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal skill As String, ByVal user As String, ByVal page As String)
            Me.DeleteSiteSkillAsync(sak, site, rguid, skill, user, page, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds OnDeleteSiteSkillOperationCompleted on first use, then starts the call in the
        ''' background.
        ''' </summary>
        Public Overloads Sub DeleteSiteSkillAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal skill As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            If (Me.DeleteSiteSkillOperationCompleted Is Nothing) Then
                Me.DeleteSiteSkillOperationCompleted = AddressOf Me.OnDeleteSiteSkillOperationCompleted
            End If
            ' Returns at once; the result of the delete reaches the caller only through the
            ' completion callback bound above.
            Me.InvokeAsync("DeleteSiteSkill", New Object() {sak, site, rguid, skill, user, page}, Me.DeleteSiteSkillOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
