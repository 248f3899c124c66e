' Wraps a remote SOAP service's menu, resource, equipment and personnel lookups so each can be
' called either blocking or asynchronously, each returning a DataSet. A blocking method packs its
' arguments into an object array in signature order and passes it to the inherited Invoke, which
' sends a document/literal wrapped request and hands back the reply with the DataSet at index 0.
' Each pair of Async overloads forwards to InvokeAsync with a callback delegate that is kept in a
' per-operation field and created on first use. When a reply arrives, the private handler copies
' the base class's completion arguments into the operation's own event arguments and raises its
' Completed event, but only when a handler is attached.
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
        ''' Runs when an asynchronous GetMenu call finishes; arg is the InvokeCompletedEventArgs
        ''' that InvokeAsync hands to its callback, so the cast below holds for calls started
        ''' through that path.
        ''' </summary>
        Private Sub OnGetMenuOperationCompleted(ByVal arg As Object)
            ' With no subscriber the reply is dropped without notice, including any error or
            ' cancellation it carries.
            If (Not (Me.GetMenuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged, so a caller who
                ' supplied userState gets that same object back and can match this reply to its
                ' request.
                RaiseEvent GetMenuCompleted(Me, New GetMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute makes the request body a single wrapper element named after the operation,
        ''' with one literal child element per parameter in the request namespace. The action value
        ''' is sent as the SOAPAction header, so it has to match what the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetMenuSystem", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMenuSystem(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Invoke locates this method by the name string and reads its parameters and
            ' attribute, so the string must equal the method name and the array must follow
            ' signature order; here two elements map to sak and site. A SOAP fault or transport
            ' failure is thrown from this call.
            Dim results() As Object = Me.Invoke("GetMenuSystem", New Object() {sak, site})
            ' With no ByRef parameters the reply array holds only the return value, at index 0; a
            ' nil reply becomes Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so completions started through this overload cannot be told
        ''' apart by their state object.
        ''' </summary>
        Public Overloads Sub GetMenuSystemAsync(ByVal sak As String, ByVal site As String)
            Me.GetMenuSystemAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetMenuSystemAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and reused for every later one
            ' on this instance, which avoids a new allocation per request.
            If (Me.GetMenuSystemOperationCompleted Is Nothing) Then
                Me.GetMenuSystemOperationCompleted = AddressOf Me.OnGetMenuSystemOperationCompleted
            End If
            ' Returns at once without waiting for the server; the reply comes back through
            ' OnGetMenuSystemOperationCompleted on the synchronization context that was current
            ' when the call began, such as a UI thread, so handlers there may touch that thread's
            ' objects.
            Me.InvokeAsync("GetMenuSystem", New Object() {sak, site}, Me.GetMenuSystemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Only InvokeAsync calls this, once per finished GetMenuSystem request, whether that
        ''' request succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnGetMenuSystemOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMenuSystemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new event arguments carry the raw Results array; the DataSet sits at index 0
                ' just as in the blocking call.
                RaiseEvent GetMenuSystemCompleted(Me, New GetMenuSystemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal shape as GetMenuSystem, but the wrapper element carries four
        ''' children: sak, site, menucategory and menuitem.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetMenuItem", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMenuItem(ByVal sak As String, ByVal site As String, ByVal menucategory As String, ByVal menuitem As String) As System.Data.DataSet
            ' The array order is the wire order: swapping menucategory and menuitem here would
            ' send each value under the other's element name, and the server would look up the
            ' wrong item without any error on this side.
            Dim results() As Object = Me.Invoke("GetMenuItem", New Object() {sak, site, menucategory, menuitem})
            ' The cast assumes the reply deserialised as a DataSet; any other type throws
            ' InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetMenuItemAsync(ByVal sak As String, ByVal site As String, ByVal menucategory As String, ByVal menuitem As String)
            Me.GetMenuItemAsync(sak, site, menucategory, menuitem, Nothing)
        End Sub
        
        Public Overloads Sub GetMenuItemAsync(ByVal sak As String, ByVal site As String, ByVal menucategory As String, ByVal menuitem As String, ByVal userState As Object)
            ' The delegate field is tested before it is assigned, so concurrent first calls at
            ' worst build the delegate twice; both copies point to the same handler.
            If (Me.GetMenuItemOperationCompleted Is Nothing) Then
                Me.GetMenuItemOperationCompleted = AddressOf Me.OnGetMenuItemOperationCompleted
            End If
            ' The argument array is built fresh for each call, so changing the caller's strings
            ' afterwards does not affect a request already in flight.
            Me.InvokeAsync("GetMenuItem", New Object() {sak, site, menucategory, menuitem}, Me.GetMenuItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMenuItemOperationCompleted(ByVal arg As Object)
            ' A missing subscriber means the result is never seen, so callers must attach
            ' GetMenuItemCompleted before starting the call.
            If (Not (Me.GetMenuItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when GetMenuItemAsync was called, not on a worker
                ' thread.
                RaiseEvent GetMenuItemCompleted(Me, New GetMenuItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third parameter is a Boolean, so the wrapper element carries two string children and
        ''' one boolean child.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_All_Metered_Resources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_All_Metered_Resources(ByVal sak As String, ByVal site As String, ByVal ColorOnly As Boolean) As System.Data.DataSet
            ' ColorOnly is boxed into the object array; for a call with (sak, site, True) the
            ' array is {sak, site, True} and the Boolean goes out as the literal text true.
            Dim results() As Object = Me.Invoke("Get_All_Metered_Resources", New Object() {sak, site, ColorOnly})
            ' Index 0 is the only slot in the reply array, since the method returns one value and
            ' has no output parameters.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_All_Metered_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal ColorOnly As Boolean)
            ' Forwards with a Nothing userState; the ColorOnly flag is carried through unchanged.
            Me.Get_All_Metered_ResourcesAsync(sak, site, ColorOnly, Nothing)
        End Sub
        
        Public Overloads Sub Get_All_Metered_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal ColorOnly As Boolean, ByVal userState As Object)
            ' Built once, then shared by every later Get_All_Metered_ResourcesAsync call on this
            ' instance.
            If (Me.Get_All_Metered_ResourcesOperationCompleted Is Nothing) Then
                Me.Get_All_Metered_ResourcesOperationCompleted = AddressOf Me.OnGet_All_Metered_ResourcesOperationCompleted
            End If
            ' The same three-element layout as the blocking call, so both paths send identical
            ' request bodies.
            Me.InvokeAsync("Get_All_Metered_Resources", New Object() {sak, site, ColorOnly}, Me.Get_All_Metered_ResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_All_Metered_ResourcesOperationCompleted(ByVal arg As Object)
            ' No subscriber means both the DataSet and any server error are discarded.
            If (Not (Me.Get_All_Metered_ResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_All_Metered_ResourcesCompleted(Me, New Get_All_Metered_ResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter list and wire shape as Get_All_Metered_Resources; only the operation name
        ''' and action differ, and those alone tell the server which set to return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_All_NonMetered_Resources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_All_NonMetered_Resources(ByVal sak As String, ByVal site As String, ByVal ColorOnly As Boolean) As System.Data.DataSet
            ' Three elements in signature order: sak, site, then the boxed ColorOnly flag.
            Dim results() As Object = Me.Invoke("Get_All_NonMetered_Resources", New Object() {sak, site, ColorOnly})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_All_NonMetered_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal ColorOnly As Boolean)
            ' Supplies Nothing as the state object.
            Me.Get_All_NonMetered_ResourcesAsync(sak, site, ColorOnly, Nothing)
        End Sub
        
        Public Overloads Sub Get_All_NonMetered_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal ColorOnly As Boolean, ByVal userState As Object)
            ' Lazy creation of the completion delegate, reused for each later call.
            If (Me.Get_All_NonMetered_ResourcesOperationCompleted Is Nothing) Then
                Me.Get_All_NonMetered_ResourcesOperationCompleted = AddressOf Me.OnGet_All_NonMetered_ResourcesOperationCompleted
            End If
            ' Starts the request and returns without a result; the DataSet arrives only through
            ' Get_All_NonMetered_ResourcesCompleted.
            Me.InvokeAsync("Get_All_NonMetered_Resources", New Object() {sak, site, ColorOnly}, Me.Get_All_NonMetered_ResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_All_NonMetered_ResourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_All_NonMetered_ResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments wrap the base class's results array, error and cancellation
                ' flag as they are.
                RaiseEvent Get_All_NonMetered_ResourcesCompleted(Me, New Get_All_NonMetered_ResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the site-scoped lookups, this operation takes no site, so the wrapper element
        ''' holds only sak and rid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetResourceByID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetResourceByID(ByVal sak As String, ByVal rid As String) As System.Data.DataSet
            ' Two elements: sak at index 0 and rid at index 1, matching the signature.
            Dim results() As Object = Me.Invoke("GetResourceByID", New Object() {sak, rid})
            ' Returns whatever DataSet the server sends, or Nothing if the reply element was
            ' empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetResourceByIDAsync(ByVal sak As String, ByVal rid As String)
            ' Forwards with a Nothing userState.
            Me.GetResourceByIDAsync(sak, rid, Nothing)
        End Sub
        
        Public Overloads Sub GetResourceByIDAsync(ByVal sak As String, ByVal rid As String, ByVal userState As Object)
            ' The delegate is created only on the first asynchronous call.
            If (Me.GetResourceByIDOperationCompleted Is Nothing) Then
                Me.GetResourceByIDOperationCompleted = AddressOf Me.OnGetResourceByIDOperationCompleted
            End If
            ' The reply is posted back to the starting context through
            ' OnGetResourceByIDOperationCompleted.
            Me.InvokeAsync("GetResourceByID", New Object() {sak, rid}, Me.GetResourceByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetResourceByIDOperationCompleted(ByVal arg As Object)
            ' Without a GetResourceByIDCompleted subscriber, the reply is dropped.
            If (Not (Me.GetResourceByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetResourceByIDCompleted(Me, New GetResourceByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three string children are sent: sak, site and device.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetResourceByName", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetResourceByName(ByVal sak As String, ByVal site As String, ByVal device As String) As System.Data.DataSet
            ' device goes third; if it is Nothing, the serializer leaves that element out rather
            ' than sending an empty string.
            Dim results() As Object = Me.Invoke("GetResourceByName", New Object() {sak, site, device})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetResourceByNameAsync(ByVal sak As String, ByVal site As String, ByVal device As String)
            ' Forwards with a Nothing userState.
            Me.GetResourceByNameAsync(sak, site, device, Nothing)
        End Sub
        
        Public Overloads Sub GetResourceByNameAsync(ByVal sak As String, ByVal site As String, ByVal device As String, ByVal userState As Object)
            ' Reuses a single callback delegate across calls on this instance.
            If (Me.GetResourceByNameOperationCompleted Is Nothing) Then
                Me.GetResourceByNameOperationCompleted = AddressOf Me.OnGetResourceByNameOperationCompleted
            End If
            ' Uses the same argument order as the blocking call, so both paths build identical
            ' requests.
            Me.InvokeAsync("GetResourceByName", New Object() {sak, site, device}, Me.GetResourceByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetResourceByNameOperationCompleted(ByVal arg As Object)
            ' Raising only when a handler exists avoids a null event invocation; otherwise the
            ' result is lost.
            If (Not (Me.GetResourceByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetResourceByNameCompleted(Me, New GetResourceByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three string children: sak, site and guid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetResourceByGUID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetResourceByGUID(ByVal sak As String, ByVal site As String, ByVal guid As String) As System.Data.DataSet
            ' guid is sent as plain text and is neither parsed nor checked here, so any malformed
            ' value reaches the server unchanged.
            Dim results() As Object = Me.Invoke("GetResourceByGUID", New Object() {sak, site, guid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetResourceByGUIDAsync(ByVal sak As String, ByVal site As String, ByVal guid As String)
            ' Forwards with a Nothing userState.
            Me.GetResourceByGUIDAsync(sak, site, guid, Nothing)
        End Sub
        
        Public Overloads Sub GetResourceByGUIDAsync(ByVal sak As String, ByVal site As String, ByVal guid As String, ByVal userState As Object)
            ' The delegate is built lazily and then kept for every later call.
            If (Me.GetResourceByGUIDOperationCompleted Is Nothing) Then
                Me.GetResourceByGUIDOperationCompleted = AddressOf Me.OnGetResourceByGUIDOperationCompleted
            End If
            ' Returns immediately; the DataSet is delivered through GetResourceByGUIDCompleted.
            Me.InvokeAsync("GetResourceByGUID", New Object() {sak, site, guid}, Me.GetResourceByGUIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetResourceByGUIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetResourceByGUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries any fault or transport failure from the asynchronous call, because
                ' InvokeAsync does not throw it to the caller.
                RaiseEvent GetResourceByGUIDCompleted(Me, New GetResourceByGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only sak and pnlguid, with no site, so the wrapper element has two children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonByRow", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonByRow(ByVal sak As String, ByVal pnlguid As String) As System.Data.DataSet
            ' The array order sak then pnlguid must match the signature, because Invoke pairs
            ' elements with parameters by position.
            Dim results() As Object = Me.Invoke("GetPersonByRow", New Object() {sak, pnlguid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPersonByRowAsync(ByVal sak As String, ByVal pnlguid As String)
            ' Forwards with a Nothing userState.
            Me.GetPersonByRowAsync(sak, pnlguid, Nothing)
        End Sub
        
        Public Overloads Sub GetPersonByRowAsync(ByVal sak As String, ByVal pnlguid As String, ByVal userState As Object)
            ' One delegate per instance, created on the first asynchronous request.
            If (Me.GetPersonByRowOperationCompleted Is Nothing) Then
                Me.GetPersonByRowOperationCompleted = AddressOf Me.OnGetPersonByRowOperationCompleted
            End If
            ' Completion comes back on the context that was current at this call.
            Me.InvokeAsync("GetPersonByRow", New Object() {sak, pnlguid}, Me.GetPersonByRowOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonByRowOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPersonByRowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments carry the raw results array, with the DataSet at index 0.
                RaiseEvent GetPersonByRowCompleted(Me, New GetPersonByRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two children are sent, sak and payroll_id; no site scopes this lookup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonnelByID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonnelByID(ByVal sak As String, ByVal payroll_id As String) As System.Data.DataSet
            ' payroll_id is sent as a string, so leading zeros and any formatting are kept exactly
            ' as given.
            Dim results() As Object = Me.Invoke("GetPersonnelByID", New Object() {sak, payroll_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPersonnelByIDAsync(ByVal sak As String, ByVal payroll_id As String)
            ' Forwards with a Nothing userState.
            Me.GetPersonnelByIDAsync(sak, payroll_id, Nothing)
        End Sub
        
        Public Overloads Sub GetPersonnelByIDAsync(ByVal sak As String, ByVal payroll_id As String, ByVal userState As Object)
            ' The completion delegate is created once and reused.
            If (Me.GetPersonnelByIDOperationCompleted Is Nothing) Then
                Me.GetPersonnelByIDOperationCompleted = AddressOf Me.OnGetPersonnelByIDOperationCompleted
            End If
            ' The same two-element layout as GetPersonnelByID.
            Me.InvokeAsync("GetPersonnelByID", New Object() {sak, payroll_id}, Me.GetPersonnelByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonnelByIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPersonnelByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState returns whatever the caller passed, which is Nothing from the shorter
                ' overload.
                RaiseEvent GetPersonnelByIDCompleted(Me, New GetPersonnelByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Site-scoped lookup with two children, sak and site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProductionResources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductionResources(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Two-element array in signature order.
            Dim results() As Object = Me.Invoke("GetProductionResources", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductionResourcesAsync(ByVal sak As String, ByVal site As String)
            ' Forwards with a Nothing userState.
            Me.GetProductionResourcesAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetProductionResourcesAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate is built lazily and shared by all later calls.
            If (Me.GetProductionResourcesOperationCompleted Is Nothing) Then
                Me.GetProductionResourcesOperationCompleted = AddressOf Me.OnGetProductionResourcesOperationCompleted
            End If
            ' The DataSet is available only in the GetProductionResourcesCompleted handler, not
            ' from this call.
            Me.InvokeAsync("GetProductionResources", New Object() {sak, site}, Me.GetProductionResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductionResourcesOperationCompleted(ByVal arg As Object)
            ' With no handler attached, neither the result nor an error is reported anywhere.
            If (Not (Me.GetProductionResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductionResourcesCompleted(Me, New GetProductionResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three string children are sent: sak, site and filter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Equipment_Configuration", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Equipment_Configuration(ByVal sak As String, ByVal site As String, ByVal filter As String) As System.Data.DataSet
            ' filter is passed through as given, so its syntax is whatever the server accepts;
            ' nothing on this side checks it.
            Dim results() As Object = Me.Invoke("Get_Equipment_Configuration", New Object() {sak, site, filter})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_Equipment_ConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal filter As String)
            ' Forwards with a Nothing userState.
            Me.Get_Equipment_ConfigurationAsync(sak, site, filter, Nothing)
        End Sub
        
        Public Overloads Sub Get_Equipment_ConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal filter As String, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call only.
            If (Me.Get_Equipment_ConfigurationOperationCompleted Is Nothing) Then
                Me.Get_Equipment_ConfigurationOperationCompleted = AddressOf Me.OnGet_Equipment_ConfigurationOperationCompleted
            End If
            ' Sends the same three-element layout as the blocking call.
            Me.InvokeAsync("Get_Equipment_Configuration", New Object() {sak, site, filter}, Me.Get_Equipment_ConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Equipment_ConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_Equipment_ConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event fires on the context that started the call, carrying the results,
                ' error, cancellation flag and state.
                RaiseEvent Get_Equipment_ConfigurationCompleted(Me, New Get_Equipment_ConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three string children are sent: sak, site and JobType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Equipment_Resources_For_JobType", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Equipment_Resources_For_JobType(ByVal sak As String, ByVal site As String, ByVal JobType As String) As System.Data.DataSet
            ' JobType comes third, and swapping it with site would send each value under the wrong
            ' element name.
            Dim results() As Object = Me.Invoke("Get_Equipment_Resources_For_JobType", New Object() {sak, site, JobType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_Equipment_Resources_For_JobTypeAsync(ByVal sak As String, ByVal site As String, ByVal JobType As String)
            ' Forwards with a Nothing userState.
            Me.Get_Equipment_Resources_For_JobTypeAsync(sak, site, JobType, Nothing)
        End Sub
        
        Public Overloads Sub Get_Equipment_Resources_For_JobTypeAsync(ByVal sak As String, ByVal site As String, ByVal JobType As String, ByVal userState As Object)
            ' The delegate is stored on first use and kept for later calls.
            If (Me.Get_Equipment_Resources_For_JobTypeOperationCompleted Is Nothing) Then
                Me.Get_Equipment_Resources_For_JobTypeOperationCompleted = AddressOf Me.OnGet_Equipment_Resources_For_JobTypeOperationCompleted
            End If
            ' Returns at once; completion is reported through
            ' Get_Equipment_Resources_For_JobTypeCompleted.
            Me.InvokeAsync("Get_Equipment_Resources_For_JobType", New Object() {sak, site, JobType}, Me.Get_Equipment_Resources_For_JobTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Equipment_Resources_For_JobTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_Equipment_Resources_For_JobTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results index 0 holds the DataSet, as in the blocking method.
                RaiseEvent Get_Equipment_Resources_For_JobTypeCompleted(Me, New Get_Equipment_Resources_For_JobTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two children, sak and site, like GetProductionResources but a separate operation with
        ''' its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Personnel_Resources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Personnel_Resources(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Two-element array in signature order.
            Dim results() As Object = Me.Invoke("Get_Personnel_Resources", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_Personnel_ResourcesAsync(ByVal sak As String, ByVal site As String)
            ' Forwards with a Nothing userState.
            Me.Get_Personnel_ResourcesAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub Get_Personnel_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' A single delegate is reused for every later Get_Personnel_ResourcesAsync call.
            If (Me.Get_Personnel_ResourcesOperationCompleted Is Nothing) Then
                Me.Get_Personnel_ResourcesOperationCompleted = AddressOf Me.OnGet_Personnel_ResourcesOperationCompleted
            End If
            ' The reply is posted back through OnGet_Personnel_ResourcesOperationCompleted on the
            ' starting context.
            Me.InvokeAsync("Get_Personnel_Resources", New Object() {sak, site}, Me.Get_Personnel_ResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Personnel_ResourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_Personnel_ResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a subscriber exists; otherwise the reply and any error are
                ' dropped.
                RaiseEvent Get_Personnel_ResourcesCompleted(Me, New Get_Personnel_ResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
