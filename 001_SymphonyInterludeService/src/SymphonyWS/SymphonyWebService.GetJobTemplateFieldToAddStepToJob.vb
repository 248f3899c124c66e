' Client-side SOAP proxy operations for a remote web service, built on the framework's
' SoapHttpClientProtocol. Most operations get three parts: a blocking method that calls Invoke and
' casts the first result, a pair of Async overloads that start the same request through
' InvokeAsync, and a private completion handler. The shorter Async overload forwards to the longer
' one with a Nothing userState. The longer one creates and caches a per-operation callback
' delegate before starting the request, and the handler turns the framework's
' InvokeCompletedEventArgs into an operation-specific Completed event. The blocking methods return
' either a DataSet or a Boolean.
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
        Public Overloads Sub GetJobUnusedFieldsAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal userState As Object)
            ' The completion delegate is created once per proxy instance and then reused, so
            ' repeated calls do not allocate a new one. The field stays Nothing until the first
            ' asynchronous call for this operation.
            If (Me.GetJobUnusedFieldsOperationCompleted Is Nothing) Then
                ' The delegate is bound to this instance, so the event is raised by the same proxy
                ' object that started the call.
                Me.GetJobUnusedFieldsOperationCompleted = AddressOf Me.OnGetJobUnusedFieldsOperationCompleted
            End If
            ' The operation name must match a method on this class that carries the SOAP method
            ' attribute. The array must follow that method's parameter order, because the
            ' framework maps array positions onto those parameters when it builds the request.
            ' userState comes back unchanged in the completed event arguments and is the token
            ' that CancelAsync takes to cancel this call.
            Me.InvokeAsync("GetJobUnusedFields", New Object() {sak, site, job_type}, Me.GetJobUnusedFieldsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous request finishes, whether it succeeded, failed or was
        ''' cancelled. The framework passes the outcome as a plain Object, which is why the cast
        ''' below is needed.
        ''' </summary>
        Private Sub OnGetJobUnusedFieldsOperationCompleted(ByVal arg As Object)
            ' GetJobUnusedFieldsCompletedEvent is the backing field Visual Basic creates for the
            ' event. Testing it for Nothing skips building arguments when no handler is attached,
            ' and the response is then dropped.
            If (Not (Me.GetJobUnusedFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' arguments. A handler can then read the result, check for a failure, or match the
                ' response to the userState it passed.
                RaiseEvent GetJobUnusedFieldsCompleted(Me, New GetJobUnusedFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetJobTemplateField", _
            RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTemplateField(ByVal sak As String, ByVal site As String, ByVal jobType As String, ByVal field As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives and returns the response
            ' values as an array whose first element is the return value. A SOAP fault or
            ' transport error surfaces as an exception here, not as a return value. In the wrapped
            ' literal style each parameter becomes a child element named after it, so renaming
            ' jobType here changes the element the server receives.
            Dim results() As Object = Me.Invoke("GetJobTemplateField", New Object() {sak, site, jobType, field})
            ' The cast assumes the response was deserialized into a DataSet. A Nothing first
            ' element passes through as Nothing, so callers should check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTemplateFieldAsync(ByVal sak As String, ByVal site As String, ByVal jobType As String, ByVal field As String)
            ' With Nothing as userState, the caller cannot use a state object to tell this call's
            ' completion apart from another pending GetJobTemplateField call.
            Me.GetJobTemplateFieldAsync(sak, site, jobType, field, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTemplateFieldAsync(ByVal sak As String, ByVal site As String, ByVal jobType As String, ByVal field As String, ByVal userState As Object)
            If (Me.GetJobTemplateFieldOperationCompleted Is Nothing) Then
                Me.GetJobTemplateFieldOperationCompleted = AddressOf Me.OnGetJobTemplateFieldOperationCompleted
            End If
            ' Uses the same operation name as the blocking method, so both paths share its SOAP
            ' metadata and send identical requests. Only the way the result is delivered differs.
            Me.InvokeAsync("GetJobTemplateField", New Object() {sak, site, jobType, field}, Me.GetJobTemplateFieldOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTemplateFieldOperationCompleted(ByVal arg As Object)
            ' The check runs at completion time, so a handler attached after the call starts but
            ' before it finishes still receives the event.
            If (Not (Me.GetJobTemplateFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed as is. Nothing here inspects Error before
                ' building the arguments, so a failed call still raises the event with Error set.
                RaiseEvent GetJobTemplateFieldCompleted(Me, New GetJobTemplateFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetCategoryOptions", _
            RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCategoryOptions(ByVal sak As String, ByVal PJGUID As String) As System.Data.DataSet
            ' PJGUID is sent as a string, so the client does no GUID parsing or format check.
            ' Whatever text the caller holds is what goes on the wire.
            Dim results() As Object = Me.Invoke("GetCategoryOptions", New Object() {sak, PJGUID})
            ' Same convention as GetJobTemplateField: results(0) carries the operation's return
            ' value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCategoryOptionsAsync(ByVal sak As String, ByVal PJGUID As String)
            Me.GetCategoryOptionsAsync(sak, PJGUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCategoryOptionsAsync(ByVal sak As String, ByVal PJGUID As String, ByVal userState As Object)
            If (Me.GetCategoryOptionsOperationCompleted Is Nothing) Then
                Me.GetCategoryOptionsOperationCompleted = AddressOf Me.OnGetCategoryOptionsOperationCompleted
            End If
            ' Two values are sent, sak then PJGUID. If the signature changes, this array and the
            ' one in the blocking method must change together.
            Me.InvokeAsync("GetCategoryOptions", New Object() {sak, PJGUID}, Me.GetCategoryOptionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCategoryOptionsOperationCompleted(ByVal arg As Object)
            ' There is one subscriber list per proxy instance, so every pending GetCategoryOptions
            ' call on this proxy reports to the same handlers. userState is how those handlers
            ' tell the results apart.
            If (Not (Me.GetCategoryOptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCategoryOptionsCompleted(Me, New GetCategoryOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetProjectTasks", _
            RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectTasks(ByVal sak As String, ByVal PJGUID As String) As System.Data.DataSet
            ' Shares its argument list with GetCategoryOptions. The operation name string and the
            ' action in the attribute above select the remote operation, so both must be edited
            ' together when this pattern is copied.
            Dim results() As Object = Me.Invoke("GetProjectTasks", New Object() {sak, PJGUID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProjectTasksAsync(ByVal sak As String, ByVal PJGUID As String)
            Me.GetProjectTasksAsync(sak, PJGUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProjectTasksAsync(ByVal sak As String, ByVal PJGUID As String, ByVal userState As Object)
            If (Me.GetProjectTasksOperationCompleted Is Nothing) Then
                Me.GetProjectTasksOperationCompleted = AddressOf Me.OnGetProjectTasksOperationCompleted
            End If
            ' This operation has its own completion delegate, so GetProjectTasks results never
            ' reach GetCategoryOptions handlers, even though both send the same two arguments.
            Me.InvokeAsync("GetProjectTasks", New Object() {sak, PJGUID}, Me.GetProjectTasksOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectTasksOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProjectTasksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers of GetProjectTasksCompleted receive the untyped Results array wrapped
                ' in their own argument type, separate from the other operations.
                RaiseEvent GetProjectTasksCompleted(Me, New GetProjectTasksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/InsertSiteProjectTask", _
            RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertSiteProjectTask(ByVal sak As String, ByVal site As String, ByVal PJGUID As String, ByVal PJOGUID As String, ByVal projCode As String, ByVal StepNo As String, ByVal StepName As String, ByVal CostCode As String, ByVal processmethod As String, ByVal enabled As Integer, ByVal required As Integer, ByVal always As Integer, ByVal isqc As Integer, ByVal isdly As Integer, ByVal user As String, ByVal url As String) As Boolean
            ' Sixteen values are sent. enabled, required, always, isqc and isdly are Integers
            ' rather than Booleans, so any integer passes through unchanged. For example, a caller
            ' passing 2 sends 2, with no clamping to 0 or 1.
            Dim results() As Object = Me.Invoke("InsertSiteProjectTask", New Object() {sak, site, PJGUID, PJOGUID, projCode, StepNo, StepName, CostCode, processmethod, enabled, required, always, isqc, isdly, user, url})
            ' Under Visual Basic conversion rules, CType turns a Nothing first element into False.
            ' A missing return value therefore looks the same to the caller as a server reporting
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertSiteProjectTaskAsync(ByVal sak As String, ByVal site As String, ByVal PJGUID As String, ByVal PJOGUID As String, ByVal projCode As String, ByVal StepNo As String, ByVal StepName As String, ByVal CostCode As String, ByVal processmethod As String, ByVal enabled As Integer, ByVal required As Integer, ByVal always As Integer, ByVal isqc As Integer, ByVal isdly As Integer, ByVal user As String, ByVal url As String)
            ' Forwards all sixteen arguments plus Nothing. Keep the two argument lists in the same
            ' order, because they are matched by position, not by name.
            Me.InsertSiteProjectTaskAsync(sak, site, PJGUID, PJOGUID, projCode, StepNo, StepName, CostCode, processmethod, enabled, required, always, isqc, isdly, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertSiteProjectTaskAsync(ByVal sak As String, ByVal site As String, ByVal PJGUID As String, ByVal PJOGUID As String, ByVal projCode As String, ByVal StepNo As String, ByVal StepName As String, ByVal CostCode As String, ByVal processmethod As String, ByVal enabled As Integer, ByVal required As Integer, ByVal always As Integer, ByVal isqc As Integer, ByVal isdly As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.InsertSiteProjectTaskOperationCompleted Is Nothing) Then
                Me.InsertSiteProjectTaskOperationCompleted = AddressOf Me.OnInsertSiteProjectTaskOperationCompleted
            End If
            ' This array must list the same sixteen values in the same order as the blocking
            ' method. Swapping two arguments of the same type, such as StepNo and StepName, would
            ' compile and serialize without error but put each value in the other's element.
            Me.InvokeAsync("InsertSiteProjectTask", New Object() {sak, site, PJGUID, PJOGUID, projCode, StepNo, StepName, CostCode, processmethod, enabled, required, always, isqc, isdly, user, url}, Me.InsertSiteProjectTaskOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertSiteProjectTaskOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertSiteProjectTaskCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome stays inside Results. A handler should check Error and
                ' Cancelled first, because an unsuccessful call carries no server-supplied result.
                RaiseEvent InsertSiteProjectTaskCompleted(Me, New InsertSiteProjectTaskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/DeleteSiteProjectTask", _
            RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteProjectTask(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal projCode As String, ByVal StepName As String, ByVal user As String, ByVal url As String) As Boolean
            ' Seven values are sent in declared order. rid, projCode and StepName are plain
            ' strings, so nothing on the client checks that they agree with one another.
            Dim results() As Object = Me.Invoke("DeleteSiteProjectTask", New Object() {sak, site, rid, projCode, StepName, user, url})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteProjectTaskAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal projCode As String, ByVal StepName As String, ByVal user As String, ByVal url As String)
            Me.DeleteSiteProjectTaskAsync(sak, site, rid, projCode, StepName, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteProjectTaskAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal projCode As String, ByVal StepName As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteSiteProjectTaskOperationCompleted Is Nothing) Then
                Me.DeleteSiteProjectTaskOperationCompleted = AddressOf Me.OnDeleteSiteProjectTaskOperationCompleted
            End If
            ' Holds the same seven values, in the same order, as the blocking call. The two paths
            ' build separate arrays, so each must be updated on its own.
            Me.InvokeAsync("DeleteSiteProjectTask", New Object() {sak, site, rid, projCode, StepName, user, url}, Me.DeleteSiteProjectTaskOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSiteProjectTaskOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteProjectTaskCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteSiteProjectTaskCompleted(Me, New DeleteSiteProjectTaskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetProxiesForUser", _
            RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProxiesForUser(ByVal sak As String, ByVal site As String, ByVal user As String) As System.Data.DataSet
            ' Sends sak, site and user and returns whatever DataSet the response carries, which
            ' may be Nothing.
            Dim results() As Object = Me.Invoke("GetProxiesForUser", New Object() {sak, site, user})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProxiesForUserAsync(ByVal sak As String, ByVal site As String, ByVal user As String)
            Me.GetProxiesForUserAsync(sak, site, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProxiesForUserAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal userState As Object)
            If (Me.GetProxiesForUserOperationCompleted Is Nothing) Then
                Me.GetProxiesForUserOperationCompleted = AddressOf Me.OnGetProxiesForUserOperationCompleted
            End If
            ' The three values match the blocking call's order. Results arrive later through
            ' GetProxiesForUserCompleted, on the proxy instance that started the request.
            Me.InvokeAsync("GetProxiesForUser", New Object() {sak, site, user}, Me.GetProxiesForUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProxiesForUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProxiesForUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProxiesForUserCompleted(Me, New GetProxiesForUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/SetUserTimeZone", _
            RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetUserTimeZone(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal TimeZoneID As String) As Boolean
            ' TimeZoneID is passed as an arbitrary string; nothing here checks it against known
            ' time zone identifiers.
            Dim results() As Object = Me.Invoke("SetUserTimeZone", New Object() {sak, site, user, TimeZoneID})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetUserTimeZoneAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal TimeZoneID As String)
            Me.SetUserTimeZoneAsync(sak, site, user, TimeZoneID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetUserTimeZoneAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal TimeZoneID As String, ByVal userState As Object)
            If (Me.SetUserTimeZoneOperationCompleted Is Nothing) Then
                Me.SetUserTimeZoneOperationCompleted = AddressOf Me.OnSetUserTimeZoneOperationCompleted
            End If
            ' Sends the same four values as the blocking call. This method returns at once, so the
            ' Boolean outcome reaches handlers through SetUserTimeZoneCompleted rather than as a
            ' return value.
            Me.InvokeAsync("SetUserTimeZone", New Object() {sak, site, user, TimeZoneID}, Me.SetUserTimeZoneOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetUserTimeZoneOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetUserTimeZoneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetUserTimeZoneCompleted(Me, New SetUserTimeZoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/AddResourceToJob", _
            RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddResourceToJob(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal resource As String, ByVal startmeter As Integer, ByVal endmeter As Integer, ByVal wastemeter As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Seventeen values are sent. scheduled, started and completed are strings, so no date
            ' parsing or time zone conversion happens here; the text is forwarded along with
            ' tzStandardName as given. unit_cost is a Decimal and the three meter values are
            ' Integers, each serialized with its declared type.
            Dim results() As Object = Me.Invoke("AddResourceToJob", New Object() {sak, site, job_no, job_sub_no, scheduled, started, completed, cost_code, unit_cost, resource, startmeter, endmeter, wastemeter, comments, user, url, tzStandardName})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddResourceToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal resource As String, ByVal startmeter As Integer, ByVal endmeter As Integer, ByVal wastemeter As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            Me.AddResourceToJobAsync(sak, site, job_no, job_sub_no, scheduled, started, completed, cost_code, unit_cost, resource, startmeter, endmeter, wastemeter, comments, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddResourceToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal resource As String, ByVal startmeter As Integer, ByVal endmeter As Integer, ByVal wastemeter As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.AddResourceToJobOperationCompleted Is Nothing) Then
                Me.AddResourceToJobOperationCompleted = AddressOf Me.OnAddResourceToJobOperationCompleted
            End If
            ' Indexes 8 and 10 to 12 (unit_cost and the three meter values) hold the only
            ' non-string values. Because the array is typed Object, a misplaced value still
            ' compiles and fails, if at all, only during serialization.
            Me.InvokeAsync("AddResourceToJob", New Object() {sak, site, job_no, job_sub_no, scheduled, started, completed, cost_code, unit_cost, resource, startmeter, endmeter, wastemeter, comments, user, url, tzStandardName}, Me.AddResourceToJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddResourceToJobOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddResourceToJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddResourceToJobCompleted(Me, New AddResourceToJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/AddStaffMemberToJob", _
            RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddStaffMemberToJob(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal personnel As String, ByVal hours As Decimal, ByVal quantity As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Sixteen values are sent. Compared with AddResourceToJob, personnel, hours (a
            ' Decimal) and quantity (an Integer) take the place of resource and the three meter
            ' values, so the array is one element shorter.
            Dim results() As Object = Me.Invoke("AddStaffMemberToJob", New Object() {sak, site, job_no, job_sub_no, scheduled, started, completed, cost_code, unit_cost, personnel, hours, quantity, comments, user, url, tzStandardName})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddStaffMemberToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal personnel As String, ByVal hours As Decimal, ByVal quantity As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            Me.AddStaffMemberToJobAsync(sak, site, job_no, job_sub_no, scheduled, started, completed, cost_code, unit_cost, personnel, hours, quantity, comments, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddStaffMemberToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal personnel As String, ByVal hours As Decimal, ByVal quantity As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.AddStaffMemberToJobOperationCompleted Is Nothing) Then
                Me.AddStaffMemberToJobOperationCompleted = AddressOf Me.OnAddStaffMemberToJobOperationCompleted
            End If
            Me.InvokeAsync("AddStaffMemberToJob", New Object() {sak, site, job_no, job_sub_no, scheduled, started, completed, cost_code, unit_cost, personnel, hours, quantity, comments, user, url, tzStandardName}, Me.AddStaffMemberToJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddStaffMemberToJobOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddStaffMemberToJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddStaffMemberToJobCompleted(Me, New AddStaffMemberToJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/AddStepToJob", _
            RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddStepToJob(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal stepno As String, ByVal resource As String, ByVal startmeter As Integer, ByVal endmeter As Integer, ByVal wastemeter As Integer, ByVal personnel As String, ByVal levelguid As String, ByVal hours As Decimal, ByVal quantity As Integer, ByVal slide01 As Integer, ByVal slide02 As Integer, ByVal slide03 As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Twenty-five values are sent. The call shares most fields with AddResourceToJob and
            ' AddStaffMemberToJob but has no unit_cost, and it adds jobtype, stepno, levelguid and
            ' slide01 to slide03. There are no optional parameters or defaults, so each call
            ' supplies all twenty-five.
            Dim results() As Object = Me.Invoke("AddStepToJob", New Object() {sak, site, jobtype, job_no, job_sub_no, scheduled, started, completed, cost_code, stepno, resource, startmeter, endmeter, wastemeter, personnel, levelguid, hours, quantity, slide01, slide02, slide03, comments, user, url, tzStandardName})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddStepToJobAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal stepno As String, ByVal resource As String, ByVal startmeter As Integer, ByVal endmeter As Integer, ByVal wastemeter As Integer, ByVal personnel As String, ByVal levelguid As String, ByVal hours As Decimal, ByVal quantity As Integer, ByVal slide01 As Integer, ByVal slide02 As Integer, ByVal slide03 As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Forwards twenty-five arguments plus Nothing by position. A parameter that is added
            ' or removed must be mirrored here, in the overload below, and in the blocking method.
            Me.AddStepToJobAsync(sak, site, jobtype, job_no, job_sub_no, scheduled, started, completed, cost_code, stepno, resource, startmeter, endmeter, wastemeter, personnel, levelguid, hours, quantity, slide01, slide02, slide03, comments, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddStepToJobAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal stepno As String, ByVal resource As String, ByVal startmeter As Integer, ByVal endmeter As Integer, ByVal wastemeter As Integer, ByVal personnel As String, ByVal levelguid As String, ByVal hours As Decimal, ByVal quantity As Integer, ByVal slide01 As Integer, ByVal slide02 As Integer, ByVal slide03 As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.AddStepToJobOperationCompleted Is Nothing) Then
                Me.AddStepToJobOperationCompleted = AddressOf Me.OnAddStepToJobOperationCompleted
            End If
            ' hours, at index 16, is the only Decimal. startmeter, endmeter and wastemeter sit at
            ' indexes 11 to 13, quantity at 17, and slide01 to slide03 at 18 to 20, all Integers.
            ' Every other position holds a string.
            Me.InvokeAsync("AddStepToJob", New Object() {sak, site, jobtype, job_no, job_sub_no, scheduled, started, completed, cost_code, stepno, resource, startmeter, endmeter, wastemeter, personnel, levelguid, hours, quantity, slide01, slide02, slide03, comments, user, url, tzStandardName}, Me.AddStepToJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddStepToJobOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddStepToJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the other operations, the event is raised even when Error is set or the
                ' call was cancelled, so handlers should check those before trusting the result.
                RaiseEvent AddStepToJobCompleted(Me, New AddStepToJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
