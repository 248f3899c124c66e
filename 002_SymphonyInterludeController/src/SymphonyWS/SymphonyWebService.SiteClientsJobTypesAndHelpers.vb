' Wraps the remote service's SOAP operations as methods on the client proxy. Most operations have
' a blocking method that returns the first result as a DataSet, plus two asynchronous overloads
' that end in a typed completion event. Each call packs its arguments into an object array, in the
' order the service expects, and passes it with the operation name to Invoke or InvokeAsync. On
' the asynchronous path, the Async overload caches a completion delegate in a per-operation field
' on first use. The library later calls that delegate, and a private handler turns the library's
' InvokeCompletedEventArgs into the operation's own args and raises its event. CancelAsync exposes
' cancellation by userState, and a private helper tests whether a URL points at a local port of
' 1024 or above.
Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub GetRoleInfoAsync(ByVal sak As String, ByVal role As String, ByVal site As String)
            ' Shorthand for the four-argument overload with no userState. The completion event
            ' then reports Nothing as its UserState, so the caller cannot match the result to a
            ' particular request by token.
            Me.GetRoleInfoAsync(sak, role, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRoleInfoAsync(ByVal sak As String, ByVal role As String, ByVal site As String, ByVal userState As Object)
            ' The completion delegate is built only on the first asynchronous call and kept in
            ' this field for the life of the proxy instance. Later calls reuse it instead of
            ' allocating a new delegate each time.
            If (Me.GetRoleInfoOperationCompleted Is Nothing) Then
                Me.GetRoleInfoOperationCompleted = AddressOf Me.OnGetRoleInfoOperationCompleted
            End If
            ' Arguments go in the order sak, role, site. InvokeAsync starts the request and
            ' returns without waiting. The stored delegate is called later with an
            ' InvokeCompletedEventArgs, posted through the synchronization context captured when
            ' the call started, so a UI caller gets the event on its own thread.
            Me.InvokeAsync("GetRoleInfo", New Object() {sak, role, site}, Me.GetRoleInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per GetRoleInfoAsync request when it ends, whether it succeeded, failed or was
        ''' cancelled. The library passes the InvokeCompletedEventArgs it built, and the cast in the
        ''' body relies on that.
        ''' </summary>
        Private Sub OnGetRoleInfoOperationCompleted(ByVal arg As Object)
            ' GetRoleInfoCompletedEvent is the hidden backing field that Visual Basic creates for
            ' the GetRoleInfoCompleted event. Testing it for Nothing skips building event args
            ' when no handler is attached, so the outcome, error included, goes unseen.
            If (Not (Me.GetRoleInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own args
                ' type unchanged. The same path carries success, failure and cancellation, so
                ' subscribers must look at Error and Cancelled before using the result.
                RaiseEvent GetRoleInfoCompleted(Me, New GetRoleInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteClients", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteClients(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives, sending sak and site in the wrapped
            ' literal style set by the attribute. A SOAP fault or transport failure comes out of
            ' this call as an exception rather than as a return value.
            Dim results() As Object = Me.Invoke("GetSiteClients", New Object() {sak, site})
            ' Slot 0 holds the operation's single return value. CType gives Nothing if the
            ' response carried none, and throws InvalidCastException if it carried an object that
            ' is not a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteClientsAsync(ByVal sak As String, ByVal site As String)
            ' Starts GetSiteClients without a userState. The DataSet comes back only through
            ' GetSiteClientsCompleted, never as a return value.
            Me.GetSiteClientsAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteClientsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Same lazy set-up as for the other operations: GetSiteClientsOperationCompleted is
            ' filled on first use and then reused.
            If (Me.GetSiteClientsOperationCompleted Is Nothing) Then
                Me.GetSiteClientsOperationCompleted = AddressOf Me.OnGetSiteClientsOperationCompleted
            End If
            ' The argument order sak, site must match the synchronous GetSiteClients, because both
            ' send the same operation name with the same array layout.
            Me.InvokeAsync("GetSiteClients", New Object() {sak, site}, Me.GetSiteClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteClientsOperationCompleted(ByVal arg As Object)
            ' With no handler on GetSiteClientsCompleted, the finished request is discarded here
            ' along with any Error it carries.
            If (Not (Me.GetSiteClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler does not inspect the error or the cancel flag itself. It forwards
                ' them, leaving that decision to the subscriber.
                RaiseEvent GetSiteClientsCompleted(Me, New GetSiteClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteClientsByName", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteClientsByName(ByVal sak As String, ByVal site As String, ByVal name As String, ByVal numrows As Integer) As System.Data.DataSet
            ' Nothing here checks name or numrows. Whatever the caller passes, including Nothing
            ' for name or zero or a negative numrows, is boxed into the array and forwarded to the
            ' service as given.
            Dim results() As Object = Me.Invoke("GetSiteClientsByName", New Object() {sak, site, name, numrows})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteClientsByNameAsync(ByVal sak As String, ByVal site As String, ByVal name As String, ByVal numrows As Integer)
            ' Forwards all four search arguments in the same order and adds Nothing for userState.
            Me.GetSiteClientsByNameAsync(sak, site, name, numrows, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteClientsByNameAsync(ByVal sak As String, ByVal site As String, ByVal name As String, ByVal numrows As Integer, ByVal userState As Object)
            If (Me.GetSiteClientsByNameOperationCompleted Is Nothing) Then
                Me.GetSiteClientsByNameOperationCompleted = AddressOf Me.OnGetSiteClientsByNameOperationCompleted
            End If
            ' The four-element array sak, site, name, numrows is built fresh for each call.
            ' Changing the caller's variables afterwards does not alter a request already started.
            Me.InvokeAsync("GetSiteClientsByName", New Object() {sak, site, name, numrows}, Me.GetSiteClientsByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteClientsByNameOperationCompleted(ByVal arg As Object)
            ' Checks the backing field of GetSiteClientsByNameCompleted, so args are created only
            ' when someone listens.
            If (Not (Me.GetSiteClientsByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteClientsByNameCompleted(Me, New GetSiteClientsByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllSiteClients", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSiteClients(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Takes the same two arguments as GetSiteClients but sends a different operation name.
            ' Which rows each returns is decided by the service, not by this method.
            Dim results() As Object = Me.Invoke("GetAllSiteClients", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllSiteClientsAsync(ByVal sak As String, ByVal site As String)
            Me.GetAllSiteClientsAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllSiteClientsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetAllSiteClientsOperationCompleted Is Nothing) Then
                Me.GetAllSiteClientsOperationCompleted = AddressOf Me.OnGetAllSiteClientsOperationCompleted
            End If
            ' If sak and site are swapped here, the service receives them in the wrong parameters;
            ' the array order alone maps them.
            Me.InvokeAsync("GetAllSiteClients", New Object() {sak, site}, Me.GetAllSiteClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSiteClientsOperationCompleted(ByVal arg As Object)
            ' Same subscriber check as the other handlers; without a GetAllSiteClientsCompleted
            ' handler, nothing is raised.
            If (Not (Me.GetAllSiteClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSiteClientsCompleted(Me, New GetAllSiteClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllSiteCustomersByName", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSiteCustomersByName(ByVal sak As String, ByVal site As String, ByVal name As String) As System.Data.DataSet
            ' name is the third element after sak and site. Unlike GetSiteClientsByName there is
            ' no row-count argument, so any limit on the result comes from the service.
            Dim results() As Object = Me.Invoke("GetAllSiteCustomersByName", New Object() {sak, site, name})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllSiteCustomersByNameAsync(ByVal sak As String, ByVal site As String, ByVal name As String)
            Me.GetAllSiteCustomersByNameAsync(sak, site, name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllSiteCustomersByNameAsync(ByVal sak As String, ByVal site As String, ByVal name As String, ByVal userState As Object)
            If (Me.GetAllSiteCustomersByNameOperationCompleted Is Nothing) Then
                Me.GetAllSiteCustomersByNameOperationCompleted = AddressOf Me.OnGetAllSiteCustomersByNameOperationCompleted
            End If
            ' Sends sak, site, name with the cached GetAllSiteCustomersByName delegate. userState
            ' passes through untouched to the completion args.
            Me.InvokeAsync("GetAllSiteCustomersByName", New Object() {sak, site, name}, Me.GetAllSiteCustomersByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSiteCustomersByNameOperationCompleted(ByVal arg As Object)
            ' Skips building GetAllSiteCustomersByNameCompletedEventArgs when no handler is
            ' attached.
            If (Not (Me.GetAllSiteCustomersByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSiteCustomersByNameCompleted(Me, New GetAllSiteCustomersByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllSiteCustomers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSiteCustomers(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Two-argument query by sak and site, shaped like GetAllSiteClients but naming its own
            ' operation.
            Dim results() As Object = Me.Invoke("GetAllSiteCustomers", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllSiteCustomersAsync(ByVal sak As String, ByVal site As String)
            Me.GetAllSiteCustomersAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllSiteCustomersAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetAllSiteCustomersOperationCompleted Is Nothing) Then
                Me.GetAllSiteCustomersOperationCompleted = AddressOf Me.OnGetAllSiteCustomersOperationCompleted
            End If
            ' The request is tagged with userState. CancelAsync needs the same object to target
            ' this call.
            Me.InvokeAsync("GetAllSiteCustomers", New Object() {sak, site}, Me.GetAllSiteCustomersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSiteCustomersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllSiteCustomersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSiteCustomersCompleted(Me, New GetAllSiteCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCustomerInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerInfo(ByVal sak As String, ByVal rid As Integer) As System.Data.DataSet
            ' The only operation in this group keyed by an Integer instead of a site string. rid
            ' is boxed into the array as the second element, and no range check is applied, so
            ' zero or negative values are sent as given.
            Dim results() As Object = Me.Invoke("GetCustomerInfo", New Object() {sak, rid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomerInfoAsync(ByVal sak As String, ByVal rid As Integer)
            ' Passes rid through and adds Nothing as userState.
            Me.GetCustomerInfoAsync(sak, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomerInfoAsync(ByVal sak As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.GetCustomerInfoOperationCompleted Is Nothing) Then
                Me.GetCustomerInfoOperationCompleted = AddressOf Me.OnGetCustomerInfoOperationCompleted
            End If
            ' Sends sak and rid in that order. The result arrives through
            ' GetCustomerInfoCompleted.
            Me.InvokeAsync("GetCustomerInfo", New Object() {sak, rid}, Me.GetCustomerInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array from the library is handed over as is; the typed args decide
                ' how it is read.
                RaiseEvent GetCustomerInfoCompleted(Me, New GetCustomerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllSiteVendors", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSiteVendors(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Same two-argument shape as the other site-wide lists, under the GetAllSiteVendors
            ' operation name.
            Dim results() As Object = Me.Invoke("GetAllSiteVendors", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllSiteVendorsAsync(ByVal sak As String, ByVal site As String)
            Me.GetAllSiteVendorsAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllSiteVendorsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetAllSiteVendorsOperationCompleted Is Nothing) Then
                Me.GetAllSiteVendorsOperationCompleted = AddressOf Me.OnGetAllSiteVendorsOperationCompleted
            End If
            ' Uses GetAllSiteVendorsOperationCompleted, which is set just above on first use. The
            ' field is therefore never Nothing when InvokeAsync receives it.
            Me.InvokeAsync("GetAllSiteVendors", New Object() {sak, site}, Me.GetAllSiteVendorsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSiteVendorsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllSiteVendorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSiteVendorsCompleted(Me, New GetAllSiteVendorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllSiteShippers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSiteShippers(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Blocking query by sak and site under the GetAllSiteShippers operation. Any fault is
            ' thrown to the caller.
            Dim results() As Object = Me.Invoke("GetAllSiteShippers", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllSiteShippersAsync(ByVal sak As String, ByVal site As String)
            Me.GetAllSiteShippersAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllSiteShippersAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetAllSiteShippersOperationCompleted Is Nothing) Then
                Me.GetAllSiteShippersOperationCompleted = AddressOf Me.OnGetAllSiteShippersOperationCompleted
            End If
            ' Sends sak and site with the shared completion delegate and the caller's userState.
            Me.InvokeAsync("GetAllSiteShippers", New Object() {sak, site}, Me.GetAllSiteShippersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSiteShippersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllSiteShippersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSiteShippersCompleted(Me, New GetAllSiteShippersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteJobTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobTemplate(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal config As Boolean) As System.Data.DataSet
            ' config is boxed as a Boolean and sent as the fourth element after sak, site and
            ' jobtype. Its two values make two different requests to the same operation, and what
            ' each returns is up to the service.
            Dim results() As Object = Me.Invoke("GetSiteJobTemplate", New Object() {sak, site, jobtype, config})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobTemplateAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal config As Boolean)
            ' Keeps the argument order sak, site, jobtype, config and adds Nothing for userState.
            Me.GetSiteJobTemplateAsync(sak, site, jobtype, config, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobTemplateAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal config As Boolean, ByVal userState As Object)
            If (Me.GetSiteJobTemplateOperationCompleted Is Nothing) Then
                Me.GetSiteJobTemplateOperationCompleted = AddressOf Me.OnGetSiteJobTemplateOperationCompleted
            End If
            ' The array order must match the synchronous GetSiteJobTemplate; a jobtype of Nothing
            ' is forwarded without a check.
            Me.InvokeAsync("GetSiteJobTemplate", New Object() {sak, site, jobtype, config}, Me.GetSiteJobTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteJobTemplateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteJobTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteJobTemplateCompleted(Me, New GetSiteJobTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteJobTypes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobTypes(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Lists job types for a site from sak and site alone. The cast fails if slot 0 holds
            ' anything other than a DataSet.
            Dim results() As Object = Me.Invoke("GetSiteJobTypes", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobTypesAsync(ByVal sak As String, ByVal site As String)
            Me.GetSiteJobTypesAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobTypesAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetSiteJobTypesOperationCompleted Is Nothing) Then
                Me.GetSiteJobTypesOperationCompleted = AddressOf Me.OnGetSiteJobTypesOperationCompleted
            End If
            ' Sends sak and site. The result comes back only through GetSiteJobTypesCompleted.
            Me.InvokeAsync("GetSiteJobTypes", New Object() {sak, site}, Me.GetSiteJobTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteJobTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteJobTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteJobTypesCompleted(Me, New GetSiteJobTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetMeteredJobTypes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMeteredJobTypes(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Same argument shape as GetSiteJobTypes but under the GetMeteredJobTypes operation,
            ' so the service decides which rows qualify.
            Dim results() As Object = Me.Invoke("GetMeteredJobTypes", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMeteredJobTypesAsync(ByVal sak As String, ByVal site As String)
            Me.GetMeteredJobTypesAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMeteredJobTypesAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetMeteredJobTypesOperationCompleted Is Nothing) Then
                Me.GetMeteredJobTypesOperationCompleted = AddressOf Me.OnGetMeteredJobTypesOperationCompleted
            End If
            ' The cached GetMeteredJobTypes delegate routes completion to its own handler and
            ' event, never to the GetSiteJobTypes one.
            Me.InvokeAsync("GetMeteredJobTypes", New Object() {sak, site}, Me.GetMeteredJobTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMeteredJobTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMeteredJobTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMeteredJobTypesCompleted(Me, New GetMeteredJobTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteJobCategories", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobCategories(ByVal sak As String, ByVal site As String, ByVal jobtype As String) As System.Data.DataSet
            ' jobtype is the third element after sak and site and is sent unchanged, Nothing
            ' included.
            Dim results() As Object = Me.Invoke("GetSiteJobCategories", New Object() {sak, site, jobtype})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobCategoriesAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String)
            Me.GetSiteJobCategoriesAsync(sak, site, jobtype, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobCategoriesAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal userState As Object)
            If (Me.GetSiteJobCategoriesOperationCompleted Is Nothing) Then
                Me.GetSiteJobCategoriesOperationCompleted = AddressOf Me.OnGetSiteJobCategoriesOperationCompleted
            End If
            ' Sends sak, site, jobtype. The matching handler below raises
            ' GetSiteJobCategoriesCompleted.
            Me.InvokeAsync("GetSiteJobCategories", New Object() {sak, site, jobtype}, Me.GetSiteJobCategoriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteJobCategoriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteJobCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Last of the per-operation handlers; it copies the four values exactly as the
                ' others do.
                RaiseEvent GetSiteJobCategoriesCompleted(Me, New GetSiteJobCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows exposes the base class's protected CancelAsync to users of the proxy. It
            ' targets the pending call that was started with the same userState object.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the String.Empty instance itself, returns False before the Uri
            ' constructor, which would throw on either.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed url throws UriFormatException here, and this method does not
            ' catch it.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port or the scheme default, so an http localhost URL with no
            ' port reads as 80 and fails the 1024 test. Both conditions must hold, because AndAlso
            ' stops at the first False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other host, or a localhost port below 1024, ends up here.
            Return false
        End Function
    End Class
    
End Namespace
