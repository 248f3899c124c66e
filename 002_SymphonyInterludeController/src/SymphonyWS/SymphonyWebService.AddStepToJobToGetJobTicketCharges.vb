' Provides the client side of a SOAP web service that records steps, vendors and charges against
' jobs, clones existing steps and vendors, and reads site settings, tabs, dispatch queues, job
' workflows and job charges. Each remote operation has a blocking method that packs its arguments
' into an object array, passes them to the inherited Invoke and casts the first returned element.
' Each also has a pair of asynchronous overloads: the short one forwards with a Nothing user
' state, and the long one lazily caches a per-operation callback on the instance and starts
' InvokeAsync. When the exchange ends, the callback turns the library's InvokeCompletedEventArgs
' into the operation's own completed-event arguments and raises that operation's event. The only
' shared state is those cached callbacks plus whatever the inherited protocol holds, such as the
' endpoint URL and credentials. A handler must be attached before the call completes or its result
' is dropped.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header. With Literal use and Wrapped style,
        ''' the arguments are written as child elements of a wrapper named after the operation, in
        ''' declared parameter order, and the response is read the same way. Element names come from
        ''' the parameter names, so renaming a parameter changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddStepToJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddStepToJob(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal stepno As String, ByVal resource As String, ByVal startmeter As Integer, ByVal endmeter As Integer, ByVal wastemeter As Integer, ByVal personnel As String, ByVal levelguid As String, ByVal hours As Decimal, ByVal quantity As Integer, ByVal slide01 As Integer, ByVal slide02 As Integer, ByVal slide03 As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Invoke finds this method's serialization metadata by the name string, so that string
            ' must match the method name exactly. The array must list the arguments in declared
            ' parameter order, because values are mapped by position. The call blocks until the
            ' response arrives. A SOAP fault surfaces as SoapException and a transport failure as
            ' WebException.
            Dim results() As Object = Me.Invoke("AddStepToJob", New Object() {sak, site, jobtype, job_no, job_sub_no, scheduled, started, completed, cost_code, stepno, resource, startmeter, endmeter, wastemeter, personnel, levelguid, hours, quantity, slide01, slide02, slide03, comments, user, url, tzStandardName})
            ' The first element of the response array is the return value. Converting an Object to
            ' Boolean with CType turns a Nothing element into False, so a missing return value
            ' cannot be told apart from a service that answered False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state. The base class tracks outstanding calls by that
        ''' token, so starting this overload again before the previous call finishes raises
        ''' InvalidOperationException; pass distinct states to overlap calls.
        ''' </summary>
        Public Overloads Sub AddStepToJobAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal stepno As String, ByVal resource As String, ByVal startmeter As Integer, ByVal endmeter As Integer, ByVal wastemeter As Integer, ByVal personnel As String, ByVal levelguid As String, ByVal hours As Decimal, ByVal quantity As Integer, ByVal slide01 As Integer, ByVal slide02 As Integer, ByVal slide03 As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            Me.AddStepToJobAsync(sak, site, jobtype, job_no, job_sub_no, scheduled, started, completed, cost_code, stepno, resource, startmeter, endmeter, wastemeter, personnel, levelguid, hours, quantity, slide01, slide02, slide03, comments, user, url, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object is handed back untouched in the completed-event arguments, and it
        ''' is the key CancelAsync uses to cancel this particular call.
        ''' </summary>
        Public Overloads Sub AddStepToJobAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal stepno As String, ByVal resource As String, ByVal startmeter As Integer, ByVal endmeter As Integer, ByVal wastemeter As Integer, ByVal personnel As String, ByVal levelguid As String, ByVal hours As Decimal, ByVal quantity As Integer, ByVal slide01 As Integer, ByVal slide02 As Integer, ByVal slide03 As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The delegate is built on first use and kept in the instance field, so repeated calls
            ' reuse one callback instead of allocating a new one each time.
            If (Me.AddStepToJobOperationCompleted Is Nothing) Then
                Me.AddStepToJobOperationCompleted = AddressOf Me.OnAddStepToJobOperationCompleted
            End If
            ' Returns at once. The base class captures the caller's synchronization context when
            ' the call starts, so on a UI thread the completion callback runs back on that thread.
            Me.InvokeAsync("AddStepToJob", New Object() {sak, site, jobtype, job_no, job_sub_no, scheduled, started, completed, cost_code, stepno, resource, startmeter, endmeter, wastemeter, personnel, levelguid, hours, quantity, slide01, slide02, slide03, comments, user, url, tzStandardName}, Me.AddStepToJobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes Object because that is the SendOrPostCallback signature; the base class always
        ''' supplies an InvokeCompletedEventArgs here.
        ''' </summary>
        Private Sub OnAddStepToJobOperationCompleted(ByVal arg As Object)
            ' AddStepToJobCompletedEvent is the hidden backing field Visual Basic creates for the
            ' event. Checking it skips the cast and the allocation when nobody is listening, and a
            ' handler added after this point never sees the result.
            If (Not (Me.AddStepToJobCompletedEvent) Is Nothing) Then
                ' Direct cast of the callback argument; a value of any other type would throw here
                ' rather than reach the event.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the whole response array. Error holds the exception when the
                ' call failed, and Cancelled is set after CancelAsync, so the result is only
                ' meaningful when Error is Nothing and Cancelled is False.
                RaiseEvent AddStepToJobCompleted(Me, New AddStepToJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same Literal/Wrapped binding as the other operations; only the action string and the
        ''' wrapper element name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllowSpoilage", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllowSpoilage(ByVal sak As String, ByVal site As String) As Boolean
            ' Only two values are sent, so the answer depends only on sak and site.
            Dim results() As Object = Me.Invoke("GetAllowSpoilage", New Object() {sak, site})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Calling this twice before the first call completes hits the same one-outstanding-call
        ''' limit as every overload that passes a Nothing state.
        ''' </summary>
        Public Overloads Sub GetAllowSpoilageAsync(ByVal sak As String, ByVal site As String)
            Me.GetAllowSpoilageAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors the AddStepToJob async pair, with its own cached callback field so completions
        ''' of different operations never share a handler.
        ''' </summary>
        Public Overloads Sub GetAllowSpoilageAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetAllowSpoilageOperationCompleted Is Nothing) Then
                Me.GetAllowSpoilageOperationCompleted = AddressOf Me.OnGetAllowSpoilageOperationCompleted
            End If
            ' The two-element array must stay in step with the parameter list of the synchronous
            ' GetAllowSpoilage, which supplies the serialization metadata for both paths.
            Me.InvokeAsync("GetAllowSpoilage", New Object() {sak, site}, Me.GetAllowSpoilageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises only GetAllowSpoilageCompleted, so a subscriber to another operation's event is
        ''' not notified when this call ends.
        ''' </summary>
        Private Sub OnGetAllowSpoilageOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllowSpoilageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllowSpoilageCompleted(Me, New GetAllowSpoilageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string and the wrapper element are both keyed on AddVendorToJob; the async
        ''' path reuses this metadata through the name passed to InvokeAsync.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddVendorToJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddVendorToJob(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal vendor As String, ByVal vendedon As String, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' vendedon travels as a string and tzStandardName is sent beside it; the client parses
            ' neither and passes both through verbatim.
            Dim results() As Object = Me.Invoke("AddVendorToJob", New Object() {sak, site, job_no, job_sub_no, vendor, vendedon, comments, user, url, tzStandardName})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' A convenience overload: it adds Nothing as the state and otherwise passes every argument
        ''' through unchanged.
        ''' </summary>
        Public Overloads Sub AddVendorToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal vendor As String, ByVal vendedon As String, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            Me.AddVendorToJobAsync(sak, site, job_no, job_sub_no, vendor, vendedon, comments, user, url, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Ten service arguments plus userState; the array built below must list the same ten in
        ''' the same order as the synchronous method.
        ''' </summary>
        Public Overloads Sub AddVendorToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal vendor As String, ByVal vendedon As String, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.AddVendorToJobOperationCompleted Is Nothing) Then
                Me.AddVendorToJobOperationCompleted = AddressOf Me.OnAddVendorToJobOperationCompleted
            End If
            ' The operation name string selects both the metadata and the response mapping, so it
            ' must match AddVendorToJob exactly.
            Me.InvokeAsync("AddVendorToJob", New Object() {sak, site, job_no, job_sub_no, vendor, vendedon, comments, user, url, tzStandardName}, Me.AddVendorToJobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' A callback that fires while no handler is attached does nothing, and that completion
        ''' cannot be recovered later.
        ''' </summary>
        Private Sub OnAddVendorToJobOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddVendorToJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddVendorToJobCompleted(Me, New AddVendorToJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the source row by the string rguid, unlike CloneStepOnJob, which takes an
        ''' integer rid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CloneVendorOnJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloneVendorOnJob(ByVal sak As String, ByVal rguid As String, ByVal user As String, ByVal url As String) As Boolean
            ' Returns the Boolean reply; as elsewhere, a missing element reads as False.
            Dim results() As Object = Me.Invoke("CloneVendorOnJob", New Object() {sak, rguid, user, url})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state, limiting this operation to one outstanding call started
        ''' this way.
        ''' </summary>
        Public Overloads Sub CloneVendorOnJobAsync(ByVal sak As String, ByVal rguid As String, ByVal user As String, ByVal url As String)
            Me.CloneVendorOnJobAsync(sak, rguid, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached callback field is checked and set without locking; a race only builds an
        ''' equivalent delegate twice.
        ''' </summary>
        Public Overloads Sub CloneVendorOnJobAsync(ByVal sak As String, ByVal rguid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.CloneVendorOnJobOperationCompleted Is Nothing) Then
                Me.CloneVendorOnJobOperationCompleted = AddressOf Me.OnCloneVendorOnJobOperationCompleted
            End If
            Me.InvokeAsync("CloneVendorOnJob", New Object() {sak, rguid, user, url}, Me.CloneVendorOnJobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies results, error, cancellation flag and state from the library arguments into
        ''' CloneVendorOnJobCompletedEventArgs, without inspecting them.
        ''' </summary>
        Private Sub OnCloneVendorOnJobOperationCompleted(ByVal arg As Object)
            If (Not (Me.CloneVendorOnJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CloneVendorOnJobCompleted(Me, New CloneVendorOnJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The cloned step is identified by an integer rid, which is serialized as an int element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CloneStepOnJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloneStepOnJob(ByVal sak As String, ByVal rid As Integer, ByVal user As String, ByVal url As String) As Boolean
            ' The Integer rid is boxed into the Object array and serialized from the parameter's
            ' declared type.
            Dim results() As Object = Me.Invoke("CloneStepOnJob", New Object() {sak, rid, user, url})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the state; supply your own through the longer overload to run calls
        ''' side by side or cancel one.
        ''' </summary>
        Public Overloads Sub CloneStepOnJobAsync(ByVal sak As String, ByVal rid As Integer, ByVal user As String, ByVal url As String)
            Me.CloneStepOnJobAsync(sak, rid, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily wires OnCloneStepOnJobOperationCompleted, then starts the exchange through
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub CloneStepOnJobAsync(ByVal sak As String, ByVal rid As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.CloneStepOnJobOperationCompleted Is Nothing) Then
                Me.CloneStepOnJobOperationCompleted = AddressOf Me.OnCloneStepOnJobOperationCompleted
            End If
            Me.InvokeAsync("CloneStepOnJob", New Object() {sak, rid, user, url}, Me.CloneStepOnJobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured when the call started, not necessarily on the thread that
        ''' finished the network exchange.
        ''' </summary>
        Private Sub OnCloneStepOnJobOperationCompleted(ByVal arg As Object)
            If (Not (Me.CloneStepOnJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CloneStepOnJobCompleted(Me, New CloneStepOnJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by the string rguid, like CloneVendorOnJob, even though it clones a step.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CloneStepOnProject", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloneStepOnProject(ByVal sak As String, ByVal rguid As String, ByVal user As String, ByVal url As String) As Boolean
            ' Blocks the calling thread until the service replies; on a UI thread, prefer the
            ' async overloads.
            Dim results() As Object = Me.Invoke("CloneStepOnProject", New Object() {sak, rguid, user, url})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CloneStepOnProjectAsync(ByVal sak As String, ByVal rguid As String, ByVal user As String, ByVal url As String)
            Me.CloneStepOnProjectAsync(sak, rguid, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the cached CloneStepOnProjectOperationCompleted delegate after its first
        ''' assignment.
        ''' </summary>
        Public Overloads Sub CloneStepOnProjectAsync(ByVal sak As String, ByVal rguid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.CloneStepOnProjectOperationCompleted Is Nothing) Then
                Me.CloneStepOnProjectOperationCompleted = AddressOf Me.OnCloneStepOnProjectOperationCompleted
            End If
            Me.InvokeAsync("CloneStepOnProject", New Object() {sak, rguid, user, url}, Me.CloneStepOnProjectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips all work when no handler is subscribed to CloneStepOnProjectCompleted.
        ''' </summary>
        Private Sub OnCloneStepOnProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.CloneStepOnProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CloneStepOnProjectCompleted(Me, New CloneStepOnProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' unit_cost and quantity are both Decimal here, whereas AddStepToJob sends quantity as an
        ''' Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddChargeToJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddChargeToJob(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal quantity As Decimal, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' unit_cost and quantity are sent as separate elements and are never combined by the
            ' client; for example, 2.5 and 4 go out as 2.5 and 4, not as a product.
            Dim results() As Object = Me.Invoke("AddChargeToJob", New Object() {sak, site, job_no, job_sub_no, completed, cost_code, unit_cost, quantity, comments, user, url, tzStandardName})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all twelve values with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddChargeToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal quantity As Decimal, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            Me.AddChargeToJobAsync(sak, site, job_no, job_sub_no, completed, cost_code, unit_cost, quantity, comments, user, url, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The state object flows untouched to AddChargeToJobCompletedEventArgs.UserState, so
        ''' callers can use it to match each completion to its request.
        ''' </summary>
        Public Overloads Sub AddChargeToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal quantity As Decimal, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.AddChargeToJobOperationCompleted Is Nothing) Then
                Me.AddChargeToJobOperationCompleted = AddressOf Me.OnAddChargeToJobOperationCompleted
            End If
            Me.InvokeAsync("AddChargeToJob", New Object() {sak, site, job_no, job_sub_no, completed, cost_code, unit_cost, quantity, comments, user, url, tzStandardName}, Me.AddChargeToJobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the event arguments only when AddChargeToJobCompleted has at least one handler.
        ''' </summary>
        Private Sub OnAddChargeToJobOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddChargeToJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddChargeToJobCompleted(Me, New AddChargeToJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet, which the serializer rebuilds from the schema and data carried in the
        ''' XML response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSettingsForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSettingsForSite(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal weight As Integer) As System.Data.DataSet
            ' weight is sent as an int element together with the three strings, in this order.
            Dim results() As Object = Me.Invoke("GetSettingsForSite", New Object() {sak, site, role, weight})
            ' Converting to DataSet is a reference conversion, so an empty reply yields Nothing
            ' rather than an empty DataSet, and callers must check for that.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Adds a Nothing state and defers to the full overload.
        ''' </summary>
        Public Overloads Sub GetSettingsForSiteAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal weight As Integer)
            Me.GetSettingsForSiteAsync(sak, site, role, weight, Nothing)
        End Sub
        
        ''' <summary>
        ''' The response DataSet reaches async callers through GetSettingsForSiteCompletedEventArgs,
        ''' built from the same results array as the synchronous path.
        ''' </summary>
        Public Overloads Sub GetSettingsForSiteAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal weight As Integer, ByVal userState As Object)
            If (Me.GetSettingsForSiteOperationCompleted Is Nothing) Then
                Me.GetSettingsForSiteOperationCompleted = AddressOf Me.OnGetSettingsForSiteOperationCompleted
            End If
            Me.InvokeAsync("GetSettingsForSite", New Object() {sak, site, role, weight}, Me.GetSettingsForSiteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The cast and event creation follow the shared pattern; only the event and argument types
        ''' differ.
        ''' </summary>
        Private Sub OnGetSettingsForSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSettingsForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSettingsForSiteCompleted(Me, New GetSettingsForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes role but no weight, unlike GetSettingsForSite, so only three elements are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJSDTabs", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJSDTabs(ByVal sak As String, ByVal site As String, ByVal role As String) As System.Data.DataSet
            ' Blocks until the DataSet arrives; fault and transport errors propagate as exceptions
            ' to the caller.
            Dim results() As Object = Me.Invoke("GetJSDTabs", New Object() {sak, site, role})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub GetJSDTabsAsync(ByVal sak As String, ByVal site As String, ByVal role As String)
            Me.GetJSDTabsAsync(sak, site, role, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches OnGetJSDTabsOperationCompleted on first use, then starts the call.
        ''' </summary>
        Public Overloads Sub GetJSDTabsAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal userState As Object)
            If (Me.GetJSDTabsOperationCompleted Is Nothing) Then
                Me.GetJSDTabsOperationCompleted = AddressOf Me.OnGetJSDTabsOperationCompleted
            End If
            Me.InvokeAsync("GetJSDTabs", New Object() {sak, site, role}, Me.GetJSDTabsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetJSDTabsCompleted only when a handler is attached at the moment of completion.
        ''' </summary>
        Private Sub OnGetJSDTabsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJSDTabsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJSDTabsCompleted(Me, New GetJSDTabsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' tzStandardName travels with the request as a plain string; the client does no time-zone
        ''' conversion of its own.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobsInDispatchQueue", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobsInDispatchQueue(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' The three-element array must match the parameter order sak, site, tzStandardName.
            Dim results() As Object = Me.Invoke("GetJobsInDispatchQueue", New Object() {sak, site, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' One outstanding call at a time when started through this Nothing-state overload.
        ''' </summary>
        Public Overloads Sub GetJobsInDispatchQueueAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String)
            Me.GetJobsInDispatchQueueAsync(sak, site, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request through InvokeAsync with the lazily cached completion delegate.
        ''' </summary>
        Public Overloads Sub GetJobsInDispatchQueueAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.GetJobsInDispatchQueueOperationCompleted Is Nothing) Then
                Me.GetJobsInDispatchQueueOperationCompleted = AddressOf Me.OnGetJobsInDispatchQueueOperationCompleted
            End If
            Me.InvokeAsync("GetJobsInDispatchQueue", New Object() {sak, site, tzStandardName}, Me.GetJobsInDispatchQueueOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes invokeArgs.Results through unchanged; any DataSet inside is read later from the
        ''' event arguments.
        ''' </summary>
        Private Sub OnGetJobsInDispatchQueueOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobsInDispatchQueueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobsInDispatchQueueCompleted(Me, New GetJobsInDispatchQueueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter is named jobno, not job_no as in the add operations, and that name becomes
        ''' the XML element, so it must match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketWorkFlow", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketWorkFlow(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Sends sak, site, jobno and tzStandardName in declared order and blocks for the
            ' reply.
            Dim results() As Object = Me.Invoke("GetJobTicketWorkFlow", New Object() {sak, site, jobno, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetJobTicketWorkFlowAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String)
            Me.GetJobTicketWorkFlowAsync(sak, site, jobno, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors the other async pairs; the state object is returned in
        ''' GetJobTicketWorkFlowCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetJobTicketWorkFlowAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.GetJobTicketWorkFlowOperationCompleted Is Nothing) Then
                Me.GetJobTicketWorkFlowOperationCompleted = AddressOf Me.OnGetJobTicketWorkFlowOperationCompleted
            End If
            Me.InvokeAsync("GetJobTicketWorkFlow", New Object() {sak, site, jobno, tzStandardName}, Me.GetJobTicketWorkFlowOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Drops the completion silently when GetJobTicketWorkFlowCompleted has no subscribers.
        ''' </summary>
        Private Sub OnGetJobTicketWorkFlowOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobTicketWorkFlowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTicketWorkFlowCompleted(Me, New GetJobTicketWorkFlowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter shape and wire element names as GetJobTicketWorkFlow; only the operation
        ''' name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketCharges", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketCharges(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' The result is cast to DataSet, so a reply with no value comes back as Nothing.
            Dim results() As Object = Me.Invoke("GetJobTicketCharges", New Object() {sak, site, jobno, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of GetJobTicketCharges; it returns before the service replies.
        ''' </summary>
        Public Overloads Sub GetJobTicketChargesAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String)
            ' Adds a Nothing state to the four service arguments, so a second call before the
            ' first completes trips the same single-outstanding-call limit.
            Me.GetJobTicketChargesAsync(sak, site, jobno, tzStandardName, Nothing)
        End Sub
        
    End Class
    
End Namespace
