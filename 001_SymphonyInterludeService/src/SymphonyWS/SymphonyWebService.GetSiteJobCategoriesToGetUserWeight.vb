' Exposes a set of remote SOAP operations as ordinary .NET calls on a SOAP HTTP client; the
' operations cover sites, job categories, job templates, open and billable job listings, users and
' user weights. Most operations come as a set: a blocking function that calls Invoke and casts the
' first result, a short Async overload that forwards with a Nothing user state, a full Async
' overload, and a private completion handler. The full Async overload stores a callback delegate
' in a field on first use and hands it to InvokeAsync. When the remote call finishes, the handler
' wraps the outcome in a typed event-args object and raises the matching Completed event. The
' attribute on each blocking function carries the SOAP action, the namespaces and the wrapped
' literal layout, and both the blocking and the async paths look that attribute up by operation
' name.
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
        ''' Completion handler for the metered job types async call; the base class calls it with an
        ''' InvokeCompletedEventArgs boxed as Object once the reply, a fault or a cancellation has
        ''' been processed.
        ''' </summary>
        Private Sub OnGetMeteredJobTypesOperationCompleted(ByVal arg As Object)
            ' GetMeteredJobTypesCompletedEvent is the hidden delegate field VB keeps behind the
            ' GetMeteredJobTypesCompleted event; Is binds tighter than Not, so the test reads
            ' "some handler is attached", and no args object is built when nobody listens.
            If (Not (Me.GetMeteredJobTypesCompletedEvent) Is Nothing) Then
                ' The cast depends on the base class passing an InvokeCompletedEventArgs; any
                ' other object here would throw InvalidCastException on the thread running the
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged, so a
                ' subscriber must check Error and Cancelled before reading the result; the base
                ' class posts this callback through the synchronization context captured when the
                ' call started, so UI handlers usually run on the starting thread.
                RaiseEvent GetMeteredJobTypesCompleted(Me, New GetMeteredJobTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteJobCategories", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobCategories(ByVal sak As String, ByVal site As String, ByVal jobtype As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name string, so the string must
            ' equal the .NET method name exactly; it serializes the array in order against the
            ' method's parameters, blocks until the response arrives, and throws a SoapException
            ' when the server answers with a fault.
            Dim results() As Object = Me.Invoke("GetSiteJobCategories", New Object() {sak, site, jobtype})
            ' results(0) holds the deserialized return value; if it is Nothing, CType to a
            ' reference type gives Nothing, so callers can receive Nothing rather than an empty
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobCategoriesAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String)
            ' With a Nothing user state, a Completed handler cannot tell this call apart from
            ' others, and CancelAsync cannot single it out.
            Me.GetSiteJobCategoriesAsync(sak, site, jobtype, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobCategoriesAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal userState As Object)
            ' The callback delegate is built on the first async call and kept in the field, so
            ' later calls on the same client reuse it instead of creating a new one each time.
            If (Me.GetSiteJobCategoriesOperationCompleted Is Nothing) Then
                Me.GetSiteJobCategoriesOperationCompleted = AddressOf Me.OnGetSiteJobCategoriesOperationCompleted
            End If
            ' Passing the same operation name as the blocking call lets InvokeAsync use the
            ' attribute on GetSiteJobCategories; a userState that is not Nothing must differ from
            ' that of any call still pending on this client, or the base class throws
            ' ArgumentException.
            Me.InvokeAsync("GetSiteJobCategories", New Object() {sak, site, jobtype}, Me.GetSiteJobCategoriesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async job categories request ends and turns the untyped completion data
        ''' into the typed GetSiteJobCategoriesCompleted event.
        ''' </summary>
        Private Sub OnGetSiteJobCategoriesOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is subscribed; the call has still gone to the server,
            ' only the notification is dropped.
            If (Not (Me.GetSiteJobCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the raw Results array, so reading the DataSet from them
                ' is left to the args type.
                RaiseEvent GetSiteJobCategoriesCompleted(Me, New GetSiteJobCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CreateJobTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateJobTemplate(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal display_name As String, ByVal job_title As String, ByVal job_description As String, ByVal slaTime As Decimal, ByVal non_prod As Integer, ByVal enable As Boolean, ByVal track As Boolean, ByVal nqueue As Boolean, ByVal oliver As Boolean, ByVal autoclose As Boolean, ByVal user As String, ByVal url As String) As Boolean
            ' The fifteen values must stay in the method's parameter order because each position
            ' is paired with the parameter of the same index; for example, slaTime 2.5D goes at
            ' index 6 and non_prod 0 at index 7, and swapping them would put each value under the
            ' other's element name and type.
            Dim results() As Object = Me.Invoke("CreateJobTemplate", New Object() {sak, site, job_type, display_name, job_title, job_description, slaTime, non_prod, enable, track, nqueue, oliver, autoclose, user, url})
            ' If results(0) were Nothing, CType would turn it into False, which a caller could not
            ' tell apart from a False reply from the server.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateJobTemplateAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal display_name As String, ByVal job_title As String, ByVal job_description As String, ByVal slaTime As Decimal, ByVal non_prod As Integer, ByVal enable As Boolean, ByVal track As Boolean, ByVal nqueue As Boolean, ByVal oliver As Boolean, ByVal autoclose As Boolean, ByVal user As String, ByVal url As String)
            ' Forwards every value in the same order and adds Nothing as the user state, so the
            ' two overloads send identical requests.
            Me.CreateJobTemplateAsync(sak, site, job_type, display_name, job_title, job_description, slaTime, non_prod, enable, track, nqueue, oliver, autoclose, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateJobTemplateAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal display_name As String, ByVal job_title As String, ByVal job_description As String, ByVal slaTime As Decimal, ByVal non_prod As Integer, ByVal enable As Boolean, ByVal track As Boolean, ByVal nqueue As Boolean, ByVal oliver As Boolean, ByVal autoclose As Boolean, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Same lazy set-up as the other operations: the field holds the callback delegate for
            ' every later CreateJobTemplate async call on this client.
            If (Me.CreateJobTemplateOperationCompleted Is Nothing) Then
                Me.CreateJobTemplateOperationCompleted = AddressOf Me.OnCreateJobTemplateOperationCompleted
            End If
            ' The array here must match the one in the blocking CreateJobTemplate position for
            ' position, since both are bound to that method's parameter list.
            Me.InvokeAsync("CreateJobTemplate", New Object() {sak, site, job_type, display_name, job_title, job_description, slaTime, non_prod, enable, track, nqueue, oliver, autoclose, user, url}, Me.CreateJobTemplateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of an async CreateJobTemplate call; a transport error or SOAP fault
        ''' arrives in Error instead of being thrown.
        ''' </summary>
        Private Sub OnCreateJobTemplateOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateJobTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result stays inside Results; a subscriber that ignores Error may
                ' read a result that was never set.
                RaiseEvent CreateJobTemplateCompleted(Me, New CreateJobTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteJobCategory", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobCategory(ByVal sak As String, ByVal rid As Integer) As System.Data.DataSet
            ' rid is an Integer here and is written as an XML int, while GetSiteJobCategoryByGUID
            ' sends its rid as a string, so the two lookups are distinct operations on the wire.
            Dim results() As Object = Me.Invoke("GetSiteJobCategory", New Object() {sak, rid})
            ' Returns whatever DataSet the server sent, or Nothing if results(0) is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobCategoryAsync(ByVal sak As String, ByVal rid As Integer)
            ' Convenience overload; concurrent calls made through it all share the Nothing user
            ' state, which the base class allows for Nothing.
            Me.GetSiteJobCategoryAsync(sak, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobCategoryAsync(ByVal sak As String, ByVal rid As Integer, ByVal userState As Object)
            ' The delegate is created once and then reused for every GetSiteJobCategory async call
            ' on this instance.
            If (Me.GetSiteJobCategoryOperationCompleted Is Nothing) Then
                Me.GetSiteJobCategoryOperationCompleted = AddressOf Me.OnGetSiteJobCategoryOperationCompleted
            End If
            ' Sends the same two values as the blocking call; completion is reported only through
            ' the handler stored in the field.
            Me.InvokeAsync("GetSiteJobCategory", New Object() {sak, rid}, Me.GetSiteJobCategoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSiteJobCategoryCompleted with the outcome of the async lookup by integer id.
        ''' </summary>
        Private Sub OnGetSiteJobCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteJobCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is handed back unchanged so a caller can match this event to the call
                ' that started it.
                RaiseEvent GetSiteJobCategoryCompleted(Me, New GetSiteJobCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteJobCategoryByGUID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobCategoryByGUID(ByVal sak As String, ByVal rid As String) As System.Data.DataSet
            ' The GUID text is passed through as given; this method does no parsing or format
            ' check on it.
            Dim results() As Object = Me.Invoke("GetSiteJobCategoryByGUID", New Object() {sak, rid})
            ' Same unwrapping as the other DataSet operations: the first result element, cast
            ' without copying.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobCategoryByGUIDAsync(ByVal sak As String, ByVal rid As String)
            ' Adds a Nothing user state and delegates to the full overload.
            Me.GetSiteJobCategoryByGUIDAsync(sak, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobCategoryByGUIDAsync(ByVal sak As String, ByVal rid As String, ByVal userState As Object)
            ' Delegate caching keeps one callback per client for this operation.
            If (Me.GetSiteJobCategoryByGUIDOperationCompleted Is Nothing) Then
                Me.GetSiteJobCategoryByGUIDOperationCompleted = AddressOf Me.OnGetSiteJobCategoryByGUIDOperationCompleted
            End If
            ' The operation name must match the blocking function's name so the SOAP action and
            ' namespaces from its attribute are used.
            Me.InvokeAsync("GetSiteJobCategoryByGUID", New Object() {sak, rid}, Me.GetSiteJobCategoryByGUIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the async lookup by GUID.
        ''' </summary>
        Private Sub OnGetSiteJobCategoryByGUIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteJobCategoryByGUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps and raises; nothing in this step inspects Error, so faults reach
                ' subscribers unchanged.
                RaiseEvent GetSiteJobCategoryByGUIDCompleted(Me, New GetSiteJobCategoryByGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteOpenPT", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteOpenPT(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal tzStandardName As String) As System.Data.DataSet
            ' Five values in parameter order; prodtype is written as an XML int and tzStandardName
            ' as text, with no time zone conversion done on this side.
            Dim results() As Object = Me.Invoke("GetSiteOpenPT", New Object() {sak, site, role, prodtype, tzStandardName})
            ' The DataSet schema is whatever the server returns; this method only casts it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteOpenPTAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal tzStandardName As String)
            ' Forwards all five values with a Nothing user state.
            Me.GetSiteOpenPTAsync(sak, site, role, prodtype, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteOpenPTAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal tzStandardName As String, ByVal userState As Object)
            ' Creates the GetSiteOpenPT callback on first use and reuses it afterwards.
            If (Me.GetSiteOpenPTOperationCompleted Is Nothing) Then
                Me.GetSiteOpenPTOperationCompleted = AddressOf Me.OnGetSiteOpenPTOperationCompleted
            End If
            ' A second call with the same non-Nothing userState while the first is pending throws
            ' instead of being queued.
            Me.InvokeAsync("GetSiteOpenPT", New Object() {sak, site, role, prodtype, tzStandardName}, Me.GetSiteOpenPTOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the finished GetSiteOpenPT async call into the typed Completed event.
        ''' </summary>
        Private Sub OnGetSiteOpenPTOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteOpenPTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged.
                RaiseEvent GetSiteOpenPTCompleted(Me, New GetSiteOpenPTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteOpenJT", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteOpenJT(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal jobtype As String, ByVal status As String, ByVal personnel As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Eight values, of which prodtype is the only non-string; the order sak, site, role,
            ' prodtype, jobtype, status, personnel, tzStandardName must stay aligned with the
            ' parameter list.
            Dim results() As Object = Me.Invoke("GetSiteOpenJT", New Object() {sak, site, role, prodtype, jobtype, status, personnel, tzStandardName})
            ' Returns the deserialized DataSet from the first result slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteOpenJTAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal jobtype As String, ByVal status As String, ByVal personnel As String, ByVal tzStandardName As String)
            ' Short overload that fixes the user state to Nothing.
            Me.GetSiteOpenJTAsync(sak, site, role, prodtype, jobtype, status, personnel, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteOpenJTAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal jobtype As String, ByVal status As String, ByVal personnel As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The callback for GetSiteOpenJT is stored once per client.
            If (Me.GetSiteOpenJTOperationCompleted Is Nothing) Then
                Me.GetSiteOpenJTOperationCompleted = AddressOf Me.OnGetSiteOpenJTOperationCompleted
            End If
            ' Same eight-value array as the blocking call, followed by the cached callback and the
            ' caller's state.
            Me.InvokeAsync("GetSiteOpenJT", New Object() {sak, site, role, prodtype, jobtype, status, personnel, tzStandardName}, Me.GetSiteOpenJTOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async open job listing request completes.
        ''' </summary>
        Private Sub OnGetSiteOpenJTOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteOpenJTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the Results array and the error or cancellation flags exactly as
                ' the base class reported them.
                RaiseEvent GetSiteOpenJTCompleted(Me, New GetSiteOpenJTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteBillableJT", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteBillableJT(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal type As String, ByVal tzStandardName As String, ByVal AsOfDate As Date) As System.Data.DataSet
            ' AsOfDate is written as an XML dateTime, and the serializer uses the Date's Kind: a
            ' Utc value is written with Z, a Local value with its offset, and an Unspecified value
            ' with no zone, so the same clock time can reach the server in three forms.
            Dim results() As Object = Me.Invoke("GetSiteBillableJT", New Object() {sak, site, role, type, tzStandardName, AsOfDate})
            ' Casts the first result to DataSet; Nothing passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteBillableJTAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal type As String, ByVal tzStandardName As String, ByVal AsOfDate As Date)
            ' Forwards all six values and a Nothing user state.
            Me.GetSiteBillableJTAsync(sak, site, role, type, tzStandardName, AsOfDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteBillableJTAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal type As String, ByVal tzStandardName As String, ByVal AsOfDate As Date, ByVal userState As Object)
            ' One callback delegate per client for GetSiteBillableJT, created on demand.
            If (Me.GetSiteBillableJTOperationCompleted Is Nothing) Then
                Me.GetSiteBillableJTOperationCompleted = AddressOf Me.OnGetSiteBillableJTOperationCompleted
            End If
            ' The Date value is boxed into the array and serialized the same way as in the
            ' blocking call.
            Me.InvokeAsync("GetSiteBillableJT", New Object() {sak, site, role, type, tzStandardName, AsOfDate}, Me.GetSiteBillableJTOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the billable job listing call.
        ''' </summary>
        Private Sub OnGetSiteBillableJTOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteBillableJTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetSiteBillableJTCompleted only after the subscriber check above.
                RaiseEvent GetSiteBillableJTCompleted(Me, New GetSiteBillableJTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetActiveSites", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActiveSites(ByVal sak As String) As System.Data.DataSet
            ' The only value sent is sak; the remote operation decides which sites count as
            ' active.
            Dim results() As Object = Me.Invoke("GetActiveSites", New Object() {sak})
            ' Unwraps the DataSet reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetActiveSitesAsync(ByVal sak As String)
            ' Adds a Nothing user state.
            Me.GetActiveSitesAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetActiveSitesAsync(ByVal sak As String, ByVal userState As Object)
            ' Lazily stores the GetActiveSites callback.
            If (Me.GetActiveSitesOperationCompleted Is Nothing) Then
                Me.GetActiveSitesOperationCompleted = AddressOf Me.OnGetActiveSitesOperationCompleted
            End If
            ' Uses the one-element array, matching the blocking call.
            Me.InvokeAsync("GetActiveSites", New Object() {sak}, Me.GetActiveSitesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the end of an async GetActiveSites call.
        ''' </summary>
        Private Sub OnGetActiveSitesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActiveSitesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four completion values into the typed args and raises the event.
                RaiseEvent GetActiveSitesCompleted(Me, New GetActiveSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSites", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSites(ByVal sak As String) As System.Data.DataSet
            ' Differs from GetActiveSites only in the operation name sent; both send sak alone and
            ' return a DataSet.
            Dim results() As Object = Me.Invoke("GetSites", New Object() {sak})
            ' Returns the first result element cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSitesAsync(ByVal sak As String)
            ' Forwards with a Nothing user state.
            Me.GetSitesAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSitesAsync(ByVal sak As String, ByVal userState As Object)
            ' Creates the GetSites callback once per client.
            If (Me.GetSitesOperationCompleted Is Nothing) Then
                Me.GetSitesOperationCompleted = AddressOf Me.OnGetSitesOperationCompleted
            End If
            ' Starts the request and returns at once; the outcome arrives through
            ' OnGetSitesOperationCompleted.
            Me.InvokeAsync("GetSites", New Object() {sak}, Me.GetSitesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler that raises GetSitesCompleted when the async call ends.
        ''' </summary>
        Private Sub OnGetSitesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSitesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are carried over, so a failed call still raises the event.
                RaiseEvent GetSitesCompleted(Me, New GetSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteInfo(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Sends sak and site in that order and blocks until the reply arrives.
            Dim results() As Object = Me.Invoke("GetSiteInfo", New Object() {sak, site})
            ' Casts the reply to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteInfoAsync(ByVal sak As String, ByVal site As String)
            ' Delegates with Nothing as the user state.
            Me.GetSiteInfoAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteInfoAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Caches the GetSiteInfo callback delegate.
            If (Me.GetSiteInfoOperationCompleted Is Nothing) Then
                Me.GetSiteInfoOperationCompleted = AddressOf Me.OnGetSiteInfoOperationCompleted
            End If
            ' Starts the async call with the same two-element array as the blocking version.
            Me.InvokeAsync("GetSiteInfo", New Object() {sak, site}, Me.GetSiteInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetSiteInfo.
        ''' </summary>
        Private Sub OnGetSiteInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes UserState back so callers can tell overlapping requests apart when they
                ' supplied distinct states.
                RaiseEvent GetSiteInfoCompleted(Me, New GetSiteInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUserAccessList", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserAccessList(ByVal sak As String, ByVal user As String, ByVal site As String) As System.Data.DataSet
            ' Argument order here is sak, user, site, and it must stay that way because values are
            ' bound by position.
            Dim results() As Object = Me.Invoke("GetUserAccessList", New Object() {sak, user, site})
            ' Returns the access list DataSet from the first result slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUserAccessListAsync(ByVal sak As String, ByVal user As String, ByVal site As String)
            ' Forwards with a Nothing user state.
            Me.GetUserAccessListAsync(sak, user, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUserAccessListAsync(ByVal sak As String, ByVal user As String, ByVal site As String, ByVal userState As Object)
            ' One callback per client for GetUserAccessList.
            If (Me.GetUserAccessListOperationCompleted Is Nothing) Then
                Me.GetUserAccessListOperationCompleted = AddressOf Me.OnGetUserAccessListOperationCompleted
            End If
            ' Same array order as the blocking call.
            Me.InvokeAsync("GetUserAccessList", New Object() {sak, user, site}, Me.GetUserAccessListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetUserAccessListCompleted when the async call ends.
        ''' </summary>
        Private Sub OnGetUserAccessListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUserAccessListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args wrap the raw completion data without reading the DataSet.
                RaiseEvent GetUserAccessListCompleted(Me, New GetUserAccessListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllUsers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllUsers(ByVal sak As String, ByVal usr As String, ByVal weight As Integer, ByVal filter As String) As System.Data.DataSet
            ' weight goes out as an XML int next to the usr and filter strings; how the server
            ' applies them is not decided here.
            Dim results() As Object = Me.Invoke("GetAllUsers", New Object() {sak, usr, weight, filter})
            ' Unwraps the user list DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllUsersAsync(ByVal sak As String, ByVal usr As String, ByVal weight As Integer, ByVal filter As String)
            ' Supplies a Nothing user state to the full overload.
            Me.GetAllUsersAsync(sak, usr, weight, filter, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllUsersAsync(ByVal sak As String, ByVal usr As String, ByVal weight As Integer, ByVal filter As String, ByVal userState As Object)
            ' Stores the GetAllUsers callback on the first async call.
            If (Me.GetAllUsersOperationCompleted Is Nothing) Then
                Me.GetAllUsersOperationCompleted = AddressOf Me.OnGetAllUsersOperationCompleted
            End If
            ' The four values must keep the order sak, usr, weight, filter.
            Me.InvokeAsync("GetAllUsers", New Object() {sak, usr, weight, filter}, Me.GetAllUsersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetAllUsers.
        ''' </summary>
        Private Sub OnGetAllUsersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllUsersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the unchanged completion values.
                RaiseEvent GetAllUsersCompleted(Me, New GetAllUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUserWeight", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserWeight(ByVal sak As String, ByVal user As String, ByVal site As String) As Integer
            ' Same call pattern as the others, but the reply is a single Integer instead of a
            ' DataSet.
            Dim results() As Object = Me.Invoke("GetUserWeight", New Object() {sak, user, site})
            ' A boxed 3 in results(0) becomes 3; if results(0) were Nothing, CType would give 0,
            ' which a caller could not tell apart from a real weight of 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUserWeightAsync(ByVal sak As String, ByVal user As String, ByVal site As String)
            ' Forwards user and site unchanged with a Nothing user state.
            Me.GetUserWeightAsync(sak, user, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUserWeightAsync(ByVal sak As String, ByVal user As String, ByVal site As String, ByVal userState As Object)
            ' Stores the completion callback for GetUserWeight once per client.
            If (Me.GetUserWeightOperationCompleted Is Nothing) Then
                Me.GetUserWeightOperationCompleted = AddressOf Me.OnGetUserWeightOperationCompleted
            End If
            ' The Integer weight reaches async callers only through the delegate stored above; the
            ' same rule on distinct userState values for overlapping calls applies.
            Me.InvokeAsync("GetUserWeight", New Object() {sak, user, site}, Me.GetUserWeightOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
