' Wraps a set of remote SOAP operations as members of a client proxy, each returning a DataSet,
' covering site clients, customers, vendors, shippers, roles, job resources and job types. Most
' operations appear three ways: a blocking method that calls Invoke and casts the first result,
' and a pair of Async overloads that call InvokeAsync. The Async overloads send completion through
' a private handler, which raises a matching Completed event. The async path relies on
' per-operation delegate fields that are filled lazily on first use, and on the hidden backing
' field VB creates for each event. The operation name strings and argument arrays must stay
' aligned with the method names and parameter lists, because the base protocol class matches them
' by name and by position.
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
        ''' Completion handler for the asynchronous Get_SALESREPS call. The base class passes it an
        ''' InvokeCompletedEventArgs typed as Object, which is why the parameter is untyped and cast
        ''' inside.
        ''' </summary>
        Private Sub OnGet_SALESREPSOperationCompleted(ByVal arg As Object)
            ' Get_SALESREPSCompletedEvent is the backing delegate field VB creates for the
            ' Get_SALESREPSCompleted event. When it is Nothing, nobody has subscribed, and the
            ' result, any error and the cancel flag are dropped without notice.
            If (Not (Me.Get_SALESREPSCompletedEvent) Is Nothing) Then
                ' The cast is needed because Results, Error, Cancelled and UserState exist only on
                ' InvokeCompletedEventArgs, not on Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw object array from the response, so the typed event args
                ' receive the whole array. Error carries a fault or transport exception instead of
                ' throwing here, and UserState is the token the caller handed to the Async
                ' overload.
                RaiseEvent Get_SALESREPSCompleted(Me, New Get_SALESREPSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the shape of the request: the SOAP action, the request and response
        ''' namespaces, literal use (XML shaped by schema with no encoding type markers) and wrapped
        ''' style, where the parameters become child elements of one element named after the
        ''' operation. These values must match what the server expects, or the call is rejected or
        ''' misread.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Job_Resources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Job_Resources(ByVal sak As String, ByVal site As String, ByVal jobtype As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives. The string must equal this method's own
            ' name, because the base class finds the attribute and parameter metadata by
            ' reflecting on the method of that name. The array must follow the parameter order
            ' sak, site, jobtype.
            Dim results() As Object = Me.Invoke("Get_Job_Resources", New Object() {sak, site, jobtype})
            ' results(0) holds the deserialized return value. A server fault surfaces as an
            ' exception from Invoke before this line, and a Nothing result stays Nothing after the
            ' cast rather than becoming an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the Completed event args carry no correlation token, and
        ''' overlapping Get_Job_Resources calls cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub Get_Job_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String)
            Me.Get_Job_ResourcesAsync(sak, site, jobtype, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once without waiting. The DataSet arrives later through the
        ''' Get_Job_ResourcesCompleted event, not through a return value.
        ''' </summary>
        Public Overloads Sub Get_Job_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal userState As Object)
            ' The delegate is built only on the first async call for this instance and then
            ' reused, so every later call hands the same callback to InvokeAsync.
            If (Me.Get_Job_ResourcesOperationCompleted Is Nothing) Then
                Me.Get_Job_ResourcesOperationCompleted = AddressOf Me.OnGet_Job_ResourcesOperationCompleted
            End If
            ' InvokeAsync sends the same argument array as the blocking call. The base class
            ' tracks outstanding calls by userState, so two overlapping calls with the same
            ' non-Nothing userState are refused, while Nothing may be reused freely.
            Me.InvokeAsync("Get_Job_Resources", New Object() {sak, site, jobtype}, Me.Get_Job_ResourcesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous Get_Job_Resources call finishes, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnGet_Job_ResourcesOperationCompleted(ByVal arg As Object)
            ' With no subscriber on Get_Job_ResourcesCompleted, the completion is discarded,
            ' including any exception held in Error.
            If (Not (Me.Get_Job_ResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion in the typed args so subscribers see the whole Results
                ' array, Error, Cancelled and the caller's UserState together.
                RaiseEvent Get_Job_ResourcesCompleted(Me, New Get_Job_ResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetRoles takes a numeric weight, serialized as an XML integer. For example,
        ''' GetRoles(sak, site, 3) sends sak, site and 3 as the children of the wrapped GetRoles
        ''' element, in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRoles", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRoles(ByVal sak As String, ByVal site As String, ByVal weight As Integer) As System.Data.DataSet
            ' The weight is boxed into the Object array here; its position, third, must stay in
            ' step with the method signature.
            Dim results() As Object = Me.Invoke("GetRoles", New Object() {sak, site, weight})
            ' A fault from the server throws out of Invoke, so this cast is reached only when a
            ' response was deserialized.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the four-argument overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetRolesAsync(ByVal sak As String, ByVal site As String, ByVal weight As Integer)
            Me.GetRolesAsync(sak, site, weight, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of GetRoles; the outcome is reported through GetRolesCompleted.
        ''' </summary>
        Public Overloads Sub GetRolesAsync(ByVal sak As String, ByVal site As String, ByVal weight As Integer, ByVal userState As Object)
            ' Lazily binds OnGetRolesOperationCompleted once per instance; later calls reuse the
            ' stored delegate.
            If (Me.GetRolesOperationCompleted Is Nothing) Then
                Me.GetRolesOperationCompleted = AddressOf Me.OnGetRolesOperationCompleted
            End If
            ' Uses the same operation name and argument order as the blocking GetRoles call, so
            ' both paths build an identical request.
            Me.InvokeAsync("GetRoles", New Object() {sak, site, weight}, Me.GetRolesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRolesOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached to GetRolesCompleted; otherwise
            ' the result is lost.
            If (Not (Me.GetRolesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRolesCompleted(Me, New GetRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetRoleInfo takes its arguments in the order sak, role, site, unlike the site-second
        ''' order of its neighbours. The arrays below follow that order, and swapping role and site
        ''' in either array would send each value under the other's element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRoleInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRoleInfo(ByVal sak As String, ByVal role As String, ByVal site As String) As System.Data.DataSet
            ' Invoke reads the parameter names from this signature and pairs them with the array
            ' by position, so the array order here must not drift from the signature.
            Dim results() As Object = Me.Invoke("GetRoleInfo", New Object() {sak, role, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetRoleInfoAsync(ByVal sak As String, ByVal role As String, ByVal site As String)
            Me.GetRoleInfoAsync(sak, role, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking GetRoleInfo; completion flows through OnGetRoleInfoOperationCompleted to
        ''' the GetRoleInfoCompleted event.
        ''' </summary>
        Public Overloads Sub GetRoleInfoAsync(ByVal sak As String, ByVal role As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetRoleInfoOperationCompleted Is Nothing) Then
                Me.GetRoleInfoOperationCompleted = AddressOf Me.OnGetRoleInfoOperationCompleted
            End If
            ' Argument order matches the blocking call: sak, role, site.
            Me.InvokeAsync("GetRoleInfo", New Object() {sak, role, site}, Me.GetRoleInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRoleInfoOperationCompleted(ByVal arg As Object)
            ' No subscriber means the completed result and any error are silently dropped.
            If (Not (Me.GetRoleInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRoleInfoCompleted(Me, New GetRoleInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-argument lookup keyed only by sak and site; the request body holds just those two
        ''' elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteClients", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteClients(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetSiteClients", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the three-argument overload.
        ''' </summary>
        Public Overloads Sub GetSiteClientsAsync(ByVal sak As String, ByVal site As String)
            Me.GetSiteClientsAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result of this call arrives through GetSiteClientsCompleted.
        ''' </summary>
        Public Overloads Sub GetSiteClientsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Binds the completion delegate on first use only.
            If (Me.GetSiteClientsOperationCompleted Is Nothing) Then
                Me.GetSiteClientsOperationCompleted = AddressOf Me.OnGetSiteClientsOperationCompleted
            End If
            Me.InvokeAsync("GetSiteClients", New Object() {sak, site}, Me.GetSiteClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteClientsOperationCompleted(ByVal arg As Object)
            ' Checks the backing field of GetSiteClientsCompleted before unpacking, so the cast
            ' below runs only when someone listens.
            If (Not (Me.GetSiteClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteClientsCompleted(Me, New GetSiteClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' numrows is sent to the server as a plain integer alongside the name text. For example,
        ''' GetSiteClientsByName(sak, site, "Smith", 25) sends four elements in the order sak, site,
        ''' name, numrows. How numrows limits the result is decided server-side, not here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteClientsByName", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteClientsByName(ByVal sak As String, ByVal site As String, ByVal name As String, ByVal numrows As Integer) As System.Data.DataSet
            ' The four-element array must keep numrows last to match the signature.
            Dim results() As Object = Me.Invoke("GetSiteClientsByName", New Object() {sak, site, name, numrows})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteClientsByNameAsync(ByVal sak As String, ByVal site As String, ByVal name As String, ByVal numrows As Integer)
            Me.GetSiteClientsByNameAsync(sak, site, name, numrows, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of GetSiteClientsByName, reporting through
        ''' GetSiteClientsByNameCompleted.
        ''' </summary>
        Public Overloads Sub GetSiteClientsByNameAsync(ByVal sak As String, ByVal site As String, ByVal name As String, ByVal numrows As Integer, ByVal userState As Object)
            If (Me.GetSiteClientsByNameOperationCompleted Is Nothing) Then
                Me.GetSiteClientsByNameOperationCompleted = AddressOf Me.OnGetSiteClientsByNameOperationCompleted
            End If
            ' Same four values, in the same order, as the blocking call.
            Me.InvokeAsync("GetSiteClientsByName", New Object() {sak, site, name, numrows}, Me.GetSiteClientsByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteClientsByNameOperationCompleted(ByVal arg As Object)
            ' Raises the typed event only when a handler is attached.
            If (Not (Me.GetSiteClientsByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteClientsByNameCompleted(Me, New GetSiteClientsByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two-argument shape as GetSiteClients but a different operation name, so the server
        ''' runs a separate method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllSiteClients", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSiteClients(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetAllSiteClients", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetAllSiteClientsAsync(ByVal sak As String, ByVal site As String)
            Me.GetAllSiteClientsAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the completion callback, then starts the call without waiting.
        ''' </summary>
        Public Overloads Sub GetAllSiteClientsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetAllSiteClientsOperationCompleted Is Nothing) Then
                Me.GetAllSiteClientsOperationCompleted = AddressOf Me.OnGetAllSiteClientsOperationCompleted
            End If
            Me.InvokeAsync("GetAllSiteClients", New Object() {sak, site}, Me.GetAllSiteClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSiteClientsOperationCompleted(ByVal arg As Object)
            ' When no handler is attached to GetAllSiteClientsCompleted, the outcome is discarded.
            If (Not (Me.GetAllSiteClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSiteClientsCompleted(Me, New GetAllSiteClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a name filter in addition to sak and site; unlike GetSiteClientsByName, it sends
        ''' no row count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllSiteCustomersByName", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSiteCustomersByName(ByVal sak As String, ByVal site As String, ByVal name As String) As System.Data.DataSet
            ' The array order sak, site, name mirrors the signature.
            Dim results() As Object = Me.Invoke("GetAllSiteCustomersByName", New Object() {sak, site, name})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetAllSiteCustomersByNameAsync(ByVal sak As String, ByVal site As String, ByVal name As String)
            Me.GetAllSiteCustomersByNameAsync(sak, site, name, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of GetAllSiteCustomersByName.
        ''' </summary>
        Public Overloads Sub GetAllSiteCustomersByNameAsync(ByVal sak As String, ByVal site As String, ByVal name As String, ByVal userState As Object)
            If (Me.GetAllSiteCustomersByNameOperationCompleted Is Nothing) Then
                Me.GetAllSiteCustomersByNameOperationCompleted = AddressOf Me.OnGetAllSiteCustomersByNameOperationCompleted
            End If
            Me.InvokeAsync("GetAllSiteCustomersByName", New Object() {sak, site, name}, Me.GetAllSiteCustomersByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSiteCustomersByNameOperationCompleted(ByVal arg As Object)
            ' Raises GetAllSiteCustomersByNameCompleted only when it has subscribers.
            If (Not (Me.GetAllSiteCustomersByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSiteCustomersByNameCompleted(Me, New GetAllSiteCustomersByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Customer list for one site, keyed by sak and site only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllSiteCustomers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSiteCustomers(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetAllSiteCustomers", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetAllSiteCustomersAsync(ByVal sak As String, ByVal site As String)
            Me.GetAllSiteCustomersAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is created once and reused for every later call on this instance.
        ''' </summary>
        Public Overloads Sub GetAllSiteCustomersAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetAllSiteCustomersOperationCompleted Is Nothing) Then
                Me.GetAllSiteCustomersOperationCompleted = AddressOf Me.OnGetAllSiteCustomersOperationCompleted
            End If
            Me.InvokeAsync("GetAllSiteCustomers", New Object() {sak, site}, Me.GetAllSiteCustomersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSiteCustomersOperationCompleted(ByVal arg As Object)
            ' Skips unpacking entirely when GetAllSiteCustomersCompleted has no handlers.
            If (Not (Me.GetAllSiteCustomersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSiteCustomersCompleted(Me, New GetAllSiteCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation in this group with no site argument: the customer is chosen by the
        ''' integer rid alone, so GetCustomerInfo(sak, 42) sends just two elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCustomerInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerInfo(ByVal sak As String, ByVal rid As Integer) As System.Data.DataSet
            ' rid is boxed as Integer, so it is written as an XML int rather than as text.
            Dim results() As Object = Me.Invoke("GetCustomerInfo", New Object() {sak, rid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCustomerInfoAsync(ByVal sak As String, ByVal rid As Integer)
            Me.GetCustomerInfoAsync(sak, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form; the DataSet comes back through GetCustomerInfoCompleted.
        ''' </summary>
        Public Overloads Sub GetCustomerInfoAsync(ByVal sak As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.GetCustomerInfoOperationCompleted Is Nothing) Then
                Me.GetCustomerInfoOperationCompleted = AddressOf Me.OnGetCustomerInfoOperationCompleted
            End If
            ' Same two values, in the same order, as the blocking GetCustomerInfo.
            Me.InvokeAsync("GetCustomerInfo", New Object() {sak, rid}, Me.GetCustomerInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerInfoOperationCompleted(ByVal arg As Object)
            ' A completion with no subscriber is dropped without notice.
            If (Not (Me.GetCustomerInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerInfoCompleted(Me, New GetCustomerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Vendor list for a site; the request shape is identical to the other two-argument site
        ''' lookups, and only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllSiteVendors", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSiteVendors(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetAllSiteVendors", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetAllSiteVendorsAsync(ByVal sak As String, ByVal site As String)
            Me.GetAllSiteVendorsAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds OnGetAllSiteVendorsOperationCompleted on first use.
        ''' </summary>
        Public Overloads Sub GetAllSiteVendorsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetAllSiteVendorsOperationCompleted Is Nothing) Then
                Me.GetAllSiteVendorsOperationCompleted = AddressOf Me.OnGetAllSiteVendorsOperationCompleted
            End If
            Me.InvokeAsync("GetAllSiteVendors", New Object() {sak, site}, Me.GetAllSiteVendorsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSiteVendorsOperationCompleted(ByVal arg As Object)
            ' Raises GetAllSiteVendorsCompleted only when handlers are attached.
            If (Not (Me.GetAllSiteVendorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSiteVendorsCompleted(Me, New GetAllSiteVendorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shipper list for a site, keyed by sak and site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllSiteShippers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSiteShippers(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetAllSiteShippers", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetAllSiteShippersAsync(ByVal sak As String, ByVal site As String)
            Me.GetAllSiteShippersAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form reporting through GetAllSiteShippersCompleted.
        ''' </summary>
        Public Overloads Sub GetAllSiteShippersAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetAllSiteShippersOperationCompleted Is Nothing) Then
                Me.GetAllSiteShippersOperationCompleted = AddressOf Me.OnGetAllSiteShippersOperationCompleted
            End If
            Me.InvokeAsync("GetAllSiteShippers", New Object() {sak, site}, Me.GetAllSiteShippersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSiteShippersOperationCompleted(ByVal arg As Object)
            ' The result is discarded when nobody listens.
            If (Not (Me.GetAllSiteShippersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSiteShippersCompleted(Me, New GetAllSiteShippersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' config is a Boolean and is written as an XML boolean, so GetSiteJobTemplate(sak, site,
        ''' jobtype, True) sends its fourth element as true. What the flag selects is decided by the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteJobTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobTemplate(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal config As Boolean) As System.Data.DataSet
            ' The Boolean stays last in the array to match its position in the signature.
            Dim results() As Object = Me.Invoke("GetSiteJobTemplate", New Object() {sak, site, jobtype, config})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteJobTemplateAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal config As Boolean)
            Me.GetSiteJobTemplateAsync(sak, site, jobtype, config, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of GetSiteJobTemplate, carrying the same four values plus the caller's
        ''' state token.
        ''' </summary>
        Public Overloads Sub GetSiteJobTemplateAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal config As Boolean, ByVal userState As Object)
            If (Me.GetSiteJobTemplateOperationCompleted Is Nothing) Then
                Me.GetSiteJobTemplateOperationCompleted = AddressOf Me.OnGetSiteJobTemplateOperationCompleted
            End If
            ' Argument order sak, site, jobtype, config matches the blocking call.
            Me.InvokeAsync("GetSiteJobTemplate", New Object() {sak, site, jobtype, config}, Me.GetSiteJobTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteJobTemplateOperationCompleted(ByVal arg As Object)
            ' Raises GetSiteJobTemplateCompleted only when a handler exists.
            If (Not (Me.GetSiteJobTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteJobTemplateCompleted(Me, New GetSiteJobTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists job types for one site; its output can supply the jobtype values that
        ''' GetSiteJobTemplate and Get_Job_Resources accept.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteJobTypes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobTypes(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetSiteJobTypes", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteJobTypesAsync(ByVal sak As String, ByVal site As String)
            Me.GetSiteJobTypesAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the completion delegate on first use, then starts the call.
        ''' </summary>
        Public Overloads Sub GetSiteJobTypesAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetSiteJobTypesOperationCompleted Is Nothing) Then
                Me.GetSiteJobTypesOperationCompleted = AddressOf Me.OnGetSiteJobTypesOperationCompleted
            End If
            Me.InvokeAsync("GetSiteJobTypes", New Object() {sak, site}, Me.GetSiteJobTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteJobTypesOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the completed job-type DataSet is dropped.
            If (Not (Me.GetSiteJobTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteJobTypesCompleted(Me, New GetSiteJobTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two-argument site lookup as GetSiteJobTypes, under its own operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetMeteredJobTypes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMeteredJobTypes(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' The operation name must match this method's name for Invoke to find its metadata.
            Dim results() As Object = Me.Invoke("GetMeteredJobTypes", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the three-argument overload.
        ''' </summary>
        Public Overloads Sub GetMeteredJobTypesAsync(ByVal sak As String, ByVal site As String)
            Me.GetMeteredJobTypesAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of GetMeteredJobTypes; like the other Async overloads, it stores its
        ''' completion callback in a per-operation field on first use.
        ''' </summary>
        Public Overloads Sub GetMeteredJobTypesAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetMeteredJobTypesOperationCompleted Is Nothing) Then
                Me.GetMeteredJobTypesOperationCompleted = AddressOf Me.OnGetMeteredJobTypesOperationCompleted
            End If
            ' Sends the same two values as the blocking call and hands the stored callback to
            ' InvokeAsync.
            Me.InvokeAsync("GetMeteredJobTypes", New Object() {sak, site}, Me.GetMeteredJobTypesOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
