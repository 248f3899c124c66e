' Exposes a group of remote SOAP operations for personnel, resource, timeclock, sales rep and role
' lookups as methods on a client proxy class. Every operation follows one pattern: a blocking
' function passes its arguments to Invoke and casts slot 0 of the returned array, and two Async
' overloads start the same request through InvokeAsync with a callback kept in a per-operation
' field. When that request ends, a private handler wraps the library's InvokeCompletedEventArgs in
' the operation's own args type and raises the matching Completed event. Handlers must be attached
' to that event before an Async call starts, or the result is discarded. Every operation sends sak
' as its first argument.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Personnel_Resources_For_JobT"& _ 
            "ype", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Personnel_Resources_For_JobType(ByVal sak As String, ByVal site As String, ByVal JobType As String) As System.Data.DataSet
            ' The SOAPAction in the attribute above is split with & _ only to keep the line short;
            ' the joined value is one string and must match what the service expects. Invoke finds
            ' the operation by matching this name to the method that carries the attribute, so the
            ' string must stay equal to the function name. The array order must follow that
            ' method's parameter list. The call blocks until the response arrives or the client's
            ' Timeout elapses, and a SOAP fault surfaces as a SoapException.
            Dim results() As Object = Me.Invoke("Get_Personnel_Resources_For_JobType", New Object() {sak, site, JobType})
            ' With the wrapped style, slot 0 of the results array holds the operation's return
            ' value. CType only converts, so a response of another type would throw
            ' InvalidCastException, and an absent value comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Get_Personnel_Resources_For_JobTypeAsync(ByVal sak As String, ByVal site As String, ByVal JobType As String)
            ' This overload passes Nothing as userState, so the completion args carry no token
            ' that could tell this call apart from other pending calls of the same operation.
            Me.Get_Personnel_Resources_For_JobTypeAsync(sak, site, JobType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Get_Personnel_Resources_For_JobTypeAsync(ByVal sak As String, ByVal site As String, ByVal JobType As String, ByVal userState As Object)
            ' The callback delegate is created on first use and then kept in the field, so later
            ' calls on this instance reuse it. If the field stayed Nothing, InvokeAsync would get
            ' no callback and the Completed event would never fire.
            If (Me.Get_Personnel_Resources_For_JobTypeOperationCompleted Is Nothing) Then
                Me.Get_Personnel_Resources_For_JobTypeOperationCompleted = AddressOf Me.OnGet_Personnel_Resources_For_JobTypeOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. The callback is
            ' posted to the synchronization context captured here, so a call started on a UI
            ' thread completes on that thread. userState comes back unchanged in the completion
            ' args and is the token CancelAsync takes to abort this call.
            Me.InvokeAsync("Get_Personnel_Resources_For_JobType", New Object() {sak, site, JobType}, Me.Get_Personnel_Resources_For_JobTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call ends, whether it succeeded, failed or was cancelled. Its
        ''' only job is to turn the library's generic args into this operation's own event args.
        ''' </summary>
        Private Sub OnGet_Personnel_Resources_For_JobTypeOperationCompleted(ByVal arg As Object)
            ' Get_Personnel_Resources_For_JobTypeCompletedEvent is the hidden backing field VB
            ' creates for the Get_Personnel_Resources_For_JobTypeCompleted event. It is Nothing
            ' while no handler is attached, and in that case the finished result is dropped
            ' silently.
            If (Not (Me.Get_Personnel_Resources_For_JobTypeCompletedEvent) Is Nothing) Then
                ' The argument arrives typed as Object because the callback signature is untyped.
                ' InvokeAsync passes InvokeCompletedEventArgs, which holds the raw results array
                ' together with Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on as the whole array. On error or cancellation it may be
                ' Nothing while Error holds the exception, so handlers should check Error and
                ' Cancelled before reading a result.
                RaiseEvent Get_Personnel_Resources_For_JobTypeCompleted(Me, New Get_Personnel_Resources_For_JobTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Personnel_Available", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Personnel_Available(ByVal sak As String, ByVal personnelGUID As String, ByVal workDate As Date, ByVal tzStandardName As String) As Boolean
            ' Four values go over the wire in this order. workDate is serialized as xs:dateTime
            ' and its Kind decides whether a UTC marker or a local offset is written;
            ' tzStandardName travels separately as plain text.
            Dim results() As Object = Me.Invoke("Personnel_Available", New Object() {sak, personnelGUID, workDate, tzStandardName})
            ' Slot 0 is the Boolean answer. If it were ever absent, CType on Nothing yields False,
            ' so a missing value would read the same as not available.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Personnel_AvailableAsync(ByVal sak As String, ByVal personnelGUID As String, ByVal workDate As Date, ByVal tzStandardName As String)
            ' Forwards with Nothing as userState, as the other short overloads do.
            Me.Personnel_AvailableAsync(sak, personnelGUID, workDate, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Personnel_AvailableAsync(ByVal sak As String, ByVal personnelGUID As String, ByVal workDate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' The callback field belongs to this operation alone, so availability calls never
            ' share a completion path with the lookup calls.
            If (Me.Personnel_AvailableOperationCompleted Is Nothing) Then
                Me.Personnel_AvailableOperationCompleted = AddressOf Me.OnPersonnel_AvailableOperationCompleted
            End If
            ' Date is a value type and is boxed into the array here, so changing the caller's
            ' variable after this line does not alter the request in flight.
            Me.InvokeAsync("Personnel_Available", New Object() {sak, personnelGUID, workDate, tzStandardName}, Me.Personnel_AvailableOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonnel_AvailableOperationCompleted(ByVal arg As Object)
            ' A Nothing backing field means no subscriber, so the cast and the args object below
            ' are skipped entirely.
            If (Not (Me.Personnel_AvailableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' RaiseEvent runs the attached handlers one after another on the thread running
                ' this callback. An exception thrown by a handler leaves this method and is not
                ' caught here.
                RaiseEvent Personnel_AvailableCompleted(Me, New Personnel_AvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Resource_Available", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Resource_Available(ByVal sak As String, ByVal resGUID As String, ByVal workTime As Date, ByVal tzStandardName As String) As Boolean
            ' Same shape as Personnel_Available, but with resGUID and workTime as parameter names.
            ' In the wrapped literal style those names become the XML element names of the
            ' request, so renaming a parameter changes the message the service receives.
            Dim results() As Object = Me.Invoke("Resource_Available", New Object() {sak, resGUID, workTime, tzStandardName})
            ' Boolean result; the cast follows the same rule as in Personnel_Available.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Resource_AvailableAsync(ByVal sak As String, ByVal resGUID As String, ByVal workTime As Date, ByVal tzStandardName As String)
            ' Short form with no userState token.
            Me.Resource_AvailableAsync(sak, resGUID, workTime, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Resource_AvailableAsync(ByVal sak As String, ByVal resGUID As String, ByVal workTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' The delegate is created only when the field is still Nothing, so each instance
            ' creates it at most once.
            If (Me.Resource_AvailableOperationCompleted Is Nothing) Then
                Me.Resource_AvailableOperationCompleted = AddressOf Me.OnResource_AvailableOperationCompleted
            End If
            ' Arguments are packed in the same order as the blocking call so both paths send an
            ' identical request.
            Me.InvokeAsync("Resource_Available", New Object() {sak, resGUID, workTime, tzStandardName}, Me.Resource_AvailableOperationCompleted, userState)
        End Sub
        
        Private Sub OnResource_AvailableOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before building event args; without one, the completed result
            ' is discarded.
            If (Not (Me.Resource_AvailableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Resource_AvailableCompletedEventArgs gets the same four values the library
                ' supplied, unchanged.
                RaiseEvent Resource_AvailableCompleted(Me, New Resource_AvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Material_Resources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Material_Resources(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Sends only sak and site. The DataSet in slot 0 is rebuilt on the client from the
            ' schema and rows in the response, so it is a local object that the caller can edit
            ' without affecting the service.
            Dim results() As Object = Me.Invoke("Get_Material_Resources", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Get_Material_ResourcesAsync(ByVal sak As String, ByVal site As String)
            ' Passes Nothing for userState.
            Me.Get_Material_ResourcesAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Get_Material_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Lazy one-time creation of the callback for this operation.
            If (Me.Get_Material_ResourcesOperationCompleted Is Nothing) Then
                Me.Get_Material_ResourcesOperationCompleted = AddressOf Me.OnGet_Material_ResourcesOperationCompleted
            End If
            ' The name string here must match the one used by Get_Material_Resources, or the
            ' asynchronous path would call a different operation.
            Me.InvokeAsync("Get_Material_Resources", New Object() {sak, site}, Me.Get_Material_ResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Material_ResourcesOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler the result of this lookup is dropped.
            If (Not (Me.Get_Material_ResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_Material_ResourcesCompleted(Me, New Get_Material_ResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Personnel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Personnel(ByVal sak As String, ByVal user As String) As System.Data.DataSet
            ' Here the second argument is user, not site; both are String, so the compiler would
            ' not catch a caller that passes them in the wrong order.
            Dim results() As Object = Me.Invoke("Get_Personnel", New Object() {sak, user})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Get_PersonnelAsync(ByVal sak As String, ByVal user As String)
            ' userState defaults to Nothing.
            Me.Get_PersonnelAsync(sak, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Get_PersonnelAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            If (Me.Get_PersonnelOperationCompleted Is Nothing) Then
                Me.Get_PersonnelOperationCompleted = AddressOf Me.OnGet_PersonnelOperationCompleted
            End If
            ' Starts the request and returns immediately; the DataSet reaches the caller only
            ' through Get_PersonnelCompleted.
            Me.InvokeAsync("Get_Personnel", New Object() {sak, user}, Me.Get_PersonnelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_PersonnelOperationCompleted(ByVal arg As Object)
            ' Only raises the event when at least one handler is attached.
            If (Not (Me.Get_PersonnelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_PersonnelCompleted(Me, New Get_PersonnelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_PersonnelForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_PersonnelForSite(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Takes sak and site, the same shape as Get_TimeclockPersonnel, Get_SALESREPS and
            ' Get_Material_Resources; only the operation name tells these calls apart.
            Dim results() As Object = Me.Invoke("Get_PersonnelForSite", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Get_PersonnelForSiteAsync(ByVal sak As String, ByVal site As String)
            Me.Get_PersonnelForSiteAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Get_PersonnelForSiteAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.Get_PersonnelForSiteOperationCompleted Is Nothing) Then
                Me.Get_PersonnelForSiteOperationCompleted = AddressOf Me.OnGet_PersonnelForSiteOperationCompleted
            End If
            ' The array must stay in step with the blocking overload's parameter order.
            Me.InvokeAsync("Get_PersonnelForSite", New Object() {sak, site}, Me.Get_PersonnelForSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_PersonnelForSiteOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing listens for Get_PersonnelForSiteCompleted.
            If (Not (Me.Get_PersonnelForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_PersonnelForSiteCompleted(Me, New Get_PersonnelForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonnelConfigurationData", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonnelConfigurationData(ByVal sak As String, ByVal userid As String, ByVal pnlguid As String) As System.Data.DataSet
            ' Three strings in a fixed order: sak, userid, pnlguid. All three share one type, so
            ' swapping userid and pnlguid would compile and still reach the service.
            Dim results() As Object = Me.Invoke("GetPersonnelConfigurationData", New Object() {sak, userid, pnlguid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPersonnelConfigurationDataAsync(ByVal sak As String, ByVal userid As String, ByVal pnlguid As String)
            ' Short form forwarding Nothing as userState.
            Me.GetPersonnelConfigurationDataAsync(sak, userid, pnlguid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPersonnelConfigurationDataAsync(ByVal sak As String, ByVal userid As String, ByVal pnlguid As String, ByVal userState As Object)
            If (Me.GetPersonnelConfigurationDataOperationCompleted Is Nothing) Then
                Me.GetPersonnelConfigurationDataOperationCompleted = AddressOf Me.OnGetPersonnelConfigurationDataOperationCompleted
            End If
            ' Completion arrives later through OnGetPersonnelConfigurationDataOperationCompleted
            ' on the captured context.
            Me.InvokeAsync("GetPersonnelConfigurationData", New Object() {sak, userid, pnlguid}, Me.GetPersonnelConfigurationDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonnelConfigurationDataOperationCompleted(ByVal arg As Object)
            ' No handler means the configuration data returned by the service is lost.
            If (Not (Me.GetPersonnelConfigurationDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPersonnelConfigurationDataCompleted(Me, New GetPersonnelConfigurationDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_TimeclockPersonnel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_TimeclockPersonnel(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Blocking lookup by site that returns a DataSet from slot 0.
            Dim results() As Object = Me.Invoke("Get_TimeclockPersonnel", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Get_TimeclockPersonnelAsync(ByVal sak As String, ByVal site As String)
            Me.Get_TimeclockPersonnelAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Get_TimeclockPersonnelAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.Get_TimeclockPersonnelOperationCompleted Is Nothing) Then
                Me.Get_TimeclockPersonnelOperationCompleted = AddressOf Me.OnGet_TimeclockPersonnelOperationCompleted
            End If
            ' Same request as the blocking form, but started in the background.
            Me.InvokeAsync("Get_TimeclockPersonnel", New Object() {sak, site}, Me.Get_TimeclockPersonnelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_TimeclockPersonnelOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_TimeclockPersonnelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_TimeclockPersonnelCompleted(Me, New Get_TimeclockPersonnelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetTCITypeForGuid", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTCITypeForGuid(ByVal sak As String, ByVal rowguid As String) As String
            ' The request carries sak and rowguid; the reply is a single value rather than a
            ' DataSet.
            Dim results() As Object = Me.Invoke("GetTCITypeForGuid", New Object() {sak, rowguid})
            ' Slot 0 is cast to String, and an absent value comes back as Nothing, not as an empty
            ' string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTCITypeForGuidAsync(ByVal sak As String, ByVal rowguid As String)
            Me.GetTCITypeForGuidAsync(sak, rowguid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTCITypeForGuidAsync(ByVal sak As String, ByVal rowguid As String, ByVal userState As Object)
            If (Me.GetTCITypeForGuidOperationCompleted Is Nothing) Then
                Me.GetTCITypeForGuidOperationCompleted = AddressOf Me.OnGetTCITypeForGuidOperationCompleted
            End If
            ' The String reply reaches handlers inside GetTCITypeForGuidCompletedEventArgs, not as
            ' a return value.
            Me.InvokeAsync("GetTCITypeForGuid", New Object() {sak, rowguid}, Me.GetTCITypeForGuidOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTCITypeForGuidOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the reply is discarded.
            If (Not (Me.GetTCITypeForGuidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTCITypeForGuidCompleted(Me, New GetTCITypeForGuidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetTimeclockEntryByRowID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTimeclockEntryByRowID(ByVal sak As String, ByVal rguid As String) As System.Data.DataSet
            ' Looks up by rguid alone after sak; the DataSet comes from slot 0 like the other
            ' lookups.
            Dim results() As Object = Me.Invoke("GetTimeclockEntryByRowID", New Object() {sak, rguid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTimeclockEntryByRowIDAsync(ByVal sak As String, ByVal rguid As String)
            Me.GetTimeclockEntryByRowIDAsync(sak, rguid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTimeclockEntryByRowIDAsync(ByVal sak As String, ByVal rguid As String, ByVal userState As Object)
            If (Me.GetTimeclockEntryByRowIDOperationCompleted Is Nothing) Then
                Me.GetTimeclockEntryByRowIDOperationCompleted = AddressOf Me.OnGetTimeclockEntryByRowIDOperationCompleted
            End If
            ' Starts the row lookup asynchronously with the optional userState token.
            Me.InvokeAsync("GetTimeclockEntryByRowID", New Object() {sak, rguid}, Me.GetTimeclockEntryByRowIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTimeclockEntryByRowIDOperationCompleted(ByVal arg As Object)
            ' Raises GetTimeclockEntryByRowIDCompleted only when a handler exists.
            If (Not (Me.GetTimeclockEntryByRowIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTimeclockEntryByRowIDCompleted(Me, New GetTimeclockEntryByRowIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_SALESREPS", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_SALESREPS(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Two-argument site lookup; the operation name string is the only thing that separates
            ' it from the other site queries.
            Dim results() As Object = Me.Invoke("Get_SALESREPS", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Get_SALESREPSAsync(ByVal sak As String, ByVal site As String)
            Me.Get_SALESREPSAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Get_SALESREPSAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.Get_SALESREPSOperationCompleted Is Nothing) Then
                Me.Get_SALESREPSOperationCompleted = AddressOf Me.OnGet_SALESREPSOperationCompleted
            End If
            ' The array order sak, site matches the blocking Get_SALESREPS.
            Me.InvokeAsync("Get_SALESREPS", New Object() {sak, site}, Me.Get_SALESREPSOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_SALESREPSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_SALESREPSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_SALESREPSCompleted(Me, New Get_SALESREPSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Job_Resources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Job_Resources(ByVal sak As String, ByVal site As String, ByVal jobtype As String) As System.Data.DataSet
            ' Takes the same three arguments in the same order as
            ' Get_Personnel_Resources_For_JobType but names a different operation; a mix-up
            ' between the two name strings would call the other operation without any client-side
            ' error.
            Dim results() As Object = Me.Invoke("Get_Job_Resources", New Object() {sak, site, jobtype})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Get_Job_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String)
            Me.Get_Job_ResourcesAsync(sak, site, jobtype, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Get_Job_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal userState As Object)
            If (Me.Get_Job_ResourcesOperationCompleted Is Nothing) Then
                Me.Get_Job_ResourcesOperationCompleted = AddressOf Me.OnGet_Job_ResourcesOperationCompleted
            End If
            ' Each operation keeps its own callback field, so this call never completes through
            ' another operation's handler.
            Me.InvokeAsync("Get_Job_Resources", New Object() {sak, site, jobtype}, Me.Get_Job_ResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Job_ResourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_Job_ResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_Job_ResourcesCompleted(Me, New Get_Job_ResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRoles", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRoles(ByVal sak As String, ByVal site As String, ByVal weight As Integer) As System.Data.DataSet
            ' weight is an Integer, boxed into the array and serialized as xs:int.
            Dim results() As Object = Me.Invoke("GetRoles", New Object() {sak, site, weight})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRolesAsync(ByVal sak As String, ByVal site As String, ByVal weight As Integer)
            Me.GetRolesAsync(sak, site, weight, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRolesAsync(ByVal sak As String, ByVal site As String, ByVal weight As Integer, ByVal userState As Object)
            If (Me.GetRolesOperationCompleted Is Nothing) Then
                Me.GetRolesOperationCompleted = AddressOf Me.OnGetRolesOperationCompleted
            End If
            ' weight is boxed here too, so later changes to the caller's variable do not reach
            ' this request.
            Me.InvokeAsync("GetRoles", New Object() {sak, site, weight}, Me.GetRolesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRolesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRolesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRolesCompleted(Me, New GetRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRoleInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRoleInfo(ByVal sak As String, ByVal role As String, ByVal site As String) As System.Data.DataSet
            ' role comes before site here, unlike the site-first calls above, and the array keeps
            ' that order; both are String, so the compiler cannot catch a caller that swaps them.
            Dim results() As Object = Me.Invoke("GetRoleInfo", New Object() {sak, role, site})
            ' Slot 0 holds the DataSet result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
