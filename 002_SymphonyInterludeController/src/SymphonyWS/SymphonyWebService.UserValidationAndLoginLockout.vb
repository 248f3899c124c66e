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
        ''' Invoke finds this method by the name string and maps the object array onto its
        ''' parameters by position, so the string must match the method name exactly and the array
        ''' must keep the signature's order. With literal, wrapped binding each parameter name
        ''' becomes a request element name, so renaming sak, site, rid, url or user changes what the
        ''' service receives even though callers still compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteJobTemplateField", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteJobTemplateField(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal url As String, ByVal user As String) As Boolean
            ' results(0) holds the service's return value. A Nothing value converts to False here,
            ' the same as a genuine False reply.
            Dim results() As Object = Me.Invoke("DeleteJobTemplateField", New Object() {sak, site, rid, url, user})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing. All calls made through this form share
        ''' that one Nothing state, so completion handlers get Nothing in UserState and cannot tell
        ''' these calls apart.
        ''' </summary>
        Public Overloads Sub DeleteJobTemplateFieldAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal url As String, ByVal user As String)
            Me.DeleteJobTemplateFieldAsync(sak, site, rid, url, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array is built the same way as in DeleteJobTemplateField, so both paths
        ''' send the same element order and names. A change to the signature has to be mirrored in
        ''' both arrays. userState is also the value CancelAsync takes to abandon this pending call.
        ''' </summary>
        Public Overloads Sub DeleteJobTemplateFieldAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal url As String, ByVal user As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and reused for all later
            ' ones. Anything specific to one call has to travel in userState.
            If (Me.DeleteJobTemplateFieldOperationCompleted Is Nothing) Then
                Me.DeleteJobTemplateFieldOperationCompleted = AddressOf Me.OnDeleteJobTemplateFieldOperationCompleted
            End If
            ' InvokeAsync returns at once and the outcome arrives only through
            ' OnDeleteJobTemplateFieldOperationCompleted. Each pending call needs its own
            ' userState. Starting a second call while one is outstanding with the same userState,
            ' including Nothing, makes InvokeAsync throw.
            Me.InvokeAsync("DeleteJobTemplateField", New Object() {sak, site, rid, url, user}, Me.DeleteJobTemplateFieldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished DeleteJobTemplateFieldAsync call, whether it succeeded,
        ''' failed or was cancelled. InvokeAsync hands over the outcome as an Object that is an
        ''' InvokeCompletedEventArgs, which is why the cast below is needed.
        ''' </summary>
        Private Sub OnDeleteJobTemplateFieldOperationCompleted(ByVal arg As Object)
            ' With no handler attached the outcome is dropped, errors included, so a failed async
            ' call nobody listens to goes unreported.
            If (Not (Me.DeleteJobTemplateFieldCompletedEvent) Is Nothing) Then
                ' The completion is posted through the call's AsyncOperation, so in Windows Forms
                ' this runs on the thread that started the call when that thread had a
                ' synchronization context. Handlers may then touch controls directly.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed on whole, with no conversion to Boolean here. A failure
                ' arrives in invokeArgs.Error instead of being thrown, so handlers must check
                ' Error and Cancelled before trusting the outcome.
                RaiseEvent DeleteJobTemplateFieldCompleted(Me, New DeleteJobTemplateFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is the SOAPAction value sent with the request, and the two namespaces
        ''' name the wrapper elements. All of them must match what the service expects, or it will
        ''' reject the call even though this side compiles and runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteJobTemplateCategory", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteJobTemplateCategory(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal url As String, ByVal user As String) As Boolean
            ' Sends the same five values as DeleteJobTemplateField, so only the method name string
            ' and the SOAPAction tell the service which deletion is meant. Invoke blocks the
            ' calling thread until a reply arrives or the client's Timeout passes.
            Dim results() As Object = Me.Invoke("DeleteJobTemplateCategory", New Object() {sak, site, rid, url, user})
            ' As with DeleteJobTemplateField, a missing value becomes False, so False alone cannot
            ' tell a refused deletion from a reply that carried no value.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteJobTemplateCategoryAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal url As String, ByVal user As String)
            Me.DeleteJobTemplateCategoryAsync(sak, site, rid, url, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is passed through unchanged and comes back to handlers as UserState. It is the
        ''' only way to link a completion to the call that started it.
        ''' </summary>
        Public Overloads Sub DeleteJobTemplateCategoryAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal url As String, ByVal user As String, ByVal userState As Object)
            ' The callback field is only ever set here, going from Nothing to the handler, so
            ' after the first async call of this operation it stays the same for the life of this
            ' client.
            If (Me.DeleteJobTemplateCategoryOperationCompleted Is Nothing) Then
                Me.DeleteJobTemplateCategoryOperationCompleted = AddressOf Me.OnDeleteJobTemplateCategoryOperationCompleted
            End If
            ' The array order must match DeleteJobTemplateCategory's parameters, just as the
            ' synchronous call requires. A mismatch would shift values into the wrong request
            ' elements.
            Me.InvokeAsync("DeleteJobTemplateCategory", New Object() {sak, site, rid, url, user}, Me.DeleteJobTemplateCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteJobTemplateCategoryOperationCompleted(ByVal arg As Object)
            ' DeleteJobTemplateCategoryCompletedEvent is the hidden field Visual Basic keeps
            ' behind the DeleteJobTemplateCategoryCompleted event. Testing it for Nothing asks
            ' whether any handler is attached at the moment the call finishes.
            If (Not (Me.DeleteJobTemplateCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args class is specific to this operation and receives the raw Results
                ' array. Error, Cancelled and UserState are copied across as they came from
                ' InvokeAsync.
                RaiseEvent DeleteJobTemplateCategoryCompleted(Me, New DeleteJobTemplateCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the user parameter is named usr, while the delete operations use user. Each name
        ''' becomes its own request element, so the names cannot be made consistent without changing
        ''' what the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetFirmUserAutoFillData", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFirmUserAutoFillData(ByVal sak As String, ByVal site As String, ByVal usr As String) As System.Data.DataSet
            ' Invoke turns a SOAP fault into a SoapException and a transport failure into a
            ' WebException, so errors leave this method as exceptions and never as an empty
            ' DataSet.
            Dim results() As Object = Me.Invoke("GetFirmUserAutoFillData", New Object() {sak, site, usr})
            ' The DataSet is rebuilt from the reply. Tables and columns are whatever the service
            ' sent, so callers must not assume a fixed schema from this code.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand for the overload below with Nothing as userState. The resulting DataSet
        ''' reaches callers only through GetFirmUserAutoFillDataCompleted, never as a return value.
        ''' </summary>
        Public Overloads Sub GetFirmUserAutoFillDataAsync(ByVal sak As String, ByVal site As String, ByVal usr As String)
            Me.GetFirmUserAutoFillDataAsync(sak, site, usr, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same three values as the synchronous call are sent, in the same order: sak, site,
        ''' then usr.
        ''' </summary>
        Public Overloads Sub GetFirmUserAutoFillDataAsync(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal userState As Object)
            If (Me.GetFirmUserAutoFillDataOperationCompleted Is Nothing) Then
                Me.GetFirmUserAutoFillDataOperationCompleted = AddressOf Me.OnGetFirmUserAutoFillDataOperationCompleted
            End If
            ' Returns before any data arrives. Code that needs the DataSet must wait for the
            ' completion event and not read shared state right after this line.
            Me.InvokeAsync("GetFirmUserAutoFillData", New Object() {sak, site, usr}, Me.GetFirmUserAutoFillDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called when the auto-fill request finishes. When no handler is attached, the DataSet
        ''' that was fetched is discarded.
        ''' </summary>
        Private Sub OnGetFirmUserAutoFillDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFirmUserAutoFillDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet is not unpacked here. It stays in the Results array passed to the
                ' event args.
                RaiseEvent GetFirmUserAutoFillDataCompleted(Me, New GetFirmUserAutoFillDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The site value sits between sak and usr in the request. The array below must keep that
        ''' position, because Invoke matches values to parameters by index.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsUserValidForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsUserValidForSite(ByVal sak As String, ByVal site As String, ByVal usr As String) As Boolean
            ' Validity here is checked against the given site. IsUserValid sends no site at all.
            Dim results() As Object = Me.Invoke("IsUserValidForSite", New Object() {sak, site, usr})
            ' False covers both an invalid user and a reply with no value. A failed call throws
            ' instead of returning False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsUserValidForSiteAsync(ByVal sak As String, ByVal site As String, ByVal usr As String)
            Me.IsUserValidForSiteAsync(sak, site, usr, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several validity checks can run at once only if each is given its own userState object.
        ''' </summary>
        Public Overloads Sub IsUserValidForSiteAsync(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal userState As Object)
            If (Me.IsUserValidForSiteOperationCompleted Is Nothing) Then
                Me.IsUserValidForSiteOperationCompleted = AddressOf Me.OnIsUserValidForSiteOperationCompleted
            End If
            ' The result comes back later through OnIsUserValidForSiteOperationCompleted and is
            ' not returned here.
            Me.InvokeAsync("IsUserValidForSite", New Object() {sak, site, usr}, Me.IsUserValidForSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsUserValidForSiteOperationCompleted(ByVal arg As Object)
            ' The event field is read when the call completes, not when it starts. A handler
            ' attached after IsUserValidForSiteAsync but before completion still gets the result,
            ' and one removed in between misses it.
            If (Not (Me.IsUserValidForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsUserValidForSiteCompleted(Me, New IsUserValidForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Its request has two elements, sak and usr, and no site. Adding a parameter would change
        ''' the request and the order that Invoke depends on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsUserValid", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsUserValid(ByVal sak As String, ByVal usr As String) As Boolean
            ' Unlike IsUserValidForSite, this sends no site, so the answer cannot depend on one.
            Dim results() As Object = Me.Invoke("IsUserValid", New Object() {sak, usr})
            ' As in IsUserValidForSite, a missing value reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsUserValidAsync(ByVal sak As String, ByVal usr As String)
            Me.IsUserValidAsync(sak, usr, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other async starters: the callback is created once and then
        ''' InvokeAsync is called with the caller's userState.
        ''' </summary>
        Public Overloads Sub IsUserValidAsync(ByVal sak As String, ByVal usr As String, ByVal userState As Object)
            If (Me.IsUserValidOperationCompleted Is Nothing) Then
                Me.IsUserValidOperationCompleted = AddressOf Me.OnIsUserValidOperationCompleted
            End If
            ' The two-element array must line up with sak and usr in IsUserValid's signature.
            Me.InvokeAsync("IsUserValid", New Object() {sak, usr}, Me.IsUserValidOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsUserValidOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsUserValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the raw Results array inside IsUserValidCompletedEventArgs.
                ' Nothing here checks Error first, so that check falls to the handler.
                RaiseEvent IsUserValidCompleted(Me, New IsUserValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' rule is a plain string and params a string array. Both are serialized as elements of the
        ''' wrapped request, with params nested as a repeated list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ExecuteValidationRule", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteValidationRule(ByVal sak As String, ByVal site As String, ByVal rule As String, ByVal params() As String) As String()
            ' params stays a single element of the array, so the whole String() goes out as one
            ' argument. Spreading its items into the array would break the positional match with
            ' the method's four parameters.
            Dim results() As Object = Me.Invoke("ExecuteValidationRule", New Object() {sak, site, rule, params})
            ' If results(0) is Nothing, the cast gives Nothing rather than an empty array, so
            ' callers must check before reading Length or indexing. The number of items is
            ' whatever the service returned.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub ExecuteValidationRuleAsync(ByVal sak As String, ByVal site As String, ByVal rule As String, ByVal params() As String)
            ' params is passed on as the same array reference, not a copy, for the overload below
            ' to place in the request.
            Me.ExecuteValidationRuleAsync(sak, site, rule, params, Nothing)
        End Sub
        
        Public Overloads Sub ExecuteValidationRuleAsync(ByVal sak As String, ByVal site As String, ByVal rule As String, ByVal params() As String, ByVal userState As Object)
            If (Me.ExecuteValidationRuleOperationCompleted Is Nothing) Then
                Me.ExecuteValidationRuleOperationCompleted = AddressOf Me.OnExecuteValidationRuleOperationCompleted
            End If
            ' params again stays a single fourth element, matching the synchronous
            ' ExecuteValidationRule.
            Me.InvokeAsync("ExecuteValidationRule", New Object() {sak, site, rule, params}, Me.ExecuteValidationRuleOperationCompleted, userState)
        End Sub
        
        Private Sub OnExecuteValidationRuleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExecuteValidationRuleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned String() is not taken out of Results here. Handlers get it through
                ' ExecuteValidationRuleCompletedEventArgs.
                RaiseEvent ExecuteValidationRuleCompleted(Me, New ExecuteValidationRuleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ip_address, underscore included, becomes the request element name. Renaming the
        ''' parameter changes the element the service reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/RecordLoginAttempt", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RecordLoginAttempt(ByVal sak As String, ByVal user As String, ByVal ip_address As String)
            ' The reply carries no value, so the result array is ignored. A SOAP fault from the
            ' service still surfaces as an exception thrown by Invoke.
            Me.Invoke("RecordLoginAttempt", New Object() {sak, user, ip_address})
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completion cannot be matched to a specific login
        ''' attempt.
        ''' </summary>
        Public Overloads Sub RecordLoginAttemptAsync(ByVal sak As String, ByVal user As String, ByVal ip_address As String)
            Me.RecordLoginAttemptAsync(sak, user, ip_address, Nothing)
        End Sub
        
        ''' <summary>
        ''' Even though the operation returns nothing, errors still reach handlers through
        ''' RecordLoginAttemptCompleted.
        ''' </summary>
        Public Overloads Sub RecordLoginAttemptAsync(ByVal sak As String, ByVal user As String, ByVal ip_address As String, ByVal userState As Object)
            If (Me.RecordLoginAttemptOperationCompleted Is Nothing) Then
                Me.RecordLoginAttemptOperationCompleted = AddressOf Me.OnRecordLoginAttemptOperationCompleted
            End If
            ' Only sak, user and ip_address are sent. Any other detail of the attempt would need a
            ' new parameter and a matching array slot.
            Me.InvokeAsync("RecordLoginAttempt", New Object() {sak, user, ip_address}, Me.RecordLoginAttemptOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called when recording finishes. With no handler attached, a failure to record is lost
        ''' without notice.
        ''' </summary>
        Private Sub OnRecordLoginAttemptOperationCompleted(ByVal arg As Object)
            If (Not (Me.RecordLoginAttemptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Void operations use plain AsyncCompletedEventArgs, so handlers get only Error,
                ' Cancelled and UserState.
                RaiseEvent RecordLoginAttemptCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only sak and user. No site is sent, so the request carries nothing that could
        ''' limit the clearing to one site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ClearLoginAttempts", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ClearLoginAttempts(ByVal sak As String, ByVal user As String)
            ' As with RecordLoginAttempt, the returned array is ignored, and success is known only
            ' because no exception was thrown.
            Me.Invoke("ClearLoginAttempts", New Object() {sak, user})
        End Sub
        
        Public Overloads Sub ClearLoginAttemptsAsync(ByVal sak As String, ByVal user As String)
            Me.ClearLoginAttemptsAsync(sak, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same callback setup as the other operations. userState is the only link between this
        ''' call and its completion.
        ''' </summary>
        Public Overloads Sub ClearLoginAttemptsAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            If (Me.ClearLoginAttemptsOperationCompleted Is Nothing) Then
                Me.ClearLoginAttemptsOperationCompleted = AddressOf Me.OnClearLoginAttemptsOperationCompleted
            End If
            ' Returns at once. A login attempt recorded before the service has processed this
            ' clear may be affected in either order, because the two calls run independently.
            Me.InvokeAsync("ClearLoginAttempts", New Object() {sak, user}, Me.ClearLoginAttemptsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised through plain AsyncCompletedEventArgs, so handlers can only check Error and
        ''' Cancelled.
        ''' </summary>
        Private Sub OnClearLoginAttemptsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClearLoginAttemptsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with RecordLoginAttempt, only completion, error and cancellation are
                ' reported. There is no result to read.
                RaiseEvent ClearLoginAttemptsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetLockOutLimit is looked up by site and not by user. Its request is sak then site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetLockOutLimit", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLockOutLimit(ByVal sak As String, ByVal site As String) As Integer
            ' A SOAP fault throws here, so a limit of 0 comes only from the reply itself or from a
            ' Nothing value.
            Dim results() As Object = Me.Invoke("GetLockOutLimit", New Object() {sak, site})
            ' A Nothing value converts to 0 here, the same as a genuine zero reply.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetLockOutLimitAsync(ByVal sak As String, ByVal site As String)
            Me.GetLockOutLimitAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Callback setup and dispatch match the other Async methods. The limit reaches callers
        ''' only through GetLockOutLimitCompleted.
        ''' </summary>
        Public Overloads Sub GetLockOutLimitAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetLockOutLimitOperationCompleted Is Nothing) Then
                Me.GetLockOutLimitOperationCompleted = AddressOf Me.OnGetLockOutLimitOperationCompleted
            End If
            ' The array mirrors the synchronous call: sak, then site.
            Me.InvokeAsync("GetLockOutLimit", New Object() {sak, site}, Me.GetLockOutLimitOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLockOutLimitOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLockOutLimitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer is left inside Results for GetLockOutLimitCompletedEventArgs. No
                ' default is applied here.
                RaiseEvent GetLockOutLimitCompleted(Me, New GetLockOutLimitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends exactly the same values as GetLockOutLimit. Only the method name and SOAPAction
        ''' decide which number comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetLockOutDuration", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLockOutDuration(ByVal sak As String, ByVal site As String) As Integer
            ' Invoke blocks until the duration is returned or the request fails or times out.
            Dim results() As Object = Me.Invoke("GetLockOutDuration", New Object() {sak, site})
            ' A Nothing value converts to 0. The unit of the duration is not set anywhere in this
            ' code.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetLockOutDurationAsync(ByVal sak As String, ByVal site As String)
            Me.GetLockOutDurationAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' As elsewhere, concurrent calls need distinct userState objects to be told apart in the
        ''' completion event.
        ''' </summary>
        Public Overloads Sub GetLockOutDurationAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetLockOutDurationOperationCompleted Is Nothing) Then
                Me.GetLockOutDurationOperationCompleted = AddressOf Me.OnGetLockOutDurationOperationCompleted
            End If
            ' sak and site are placed in signature order for positional matching.
            Me.InvokeAsync("GetLockOutDuration", New Object() {sak, site}, Me.GetLockOutDurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLockOutDurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLockOutDurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the duration from GetLockOutDurationCompletedEventArgs after
                ' checking Error.
                RaiseEvent GetLockOutDurationCompleted(Me, New GetLockOutDurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attempt count is requested by user alone. No site goes with it, so the count cannot
        ''' be narrowed to one site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetLoginAttempts", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLoginAttempts(ByVal sak As String, ByVal user As String) As Integer
            Dim results() As Object = Me.Invoke("GetLoginAttempts", New Object() {sak, user})
            ' 0 is returned both for a genuine zero count and for a reply with no value.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetLoginAttemptsAsync(ByVal sak As String, ByVal user As String)
            Me.GetLoginAttemptsAsync(sak, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created once, then the request starts and returns immediately.
        ''' </summary>
        Public Overloads Sub GetLoginAttemptsAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            If (Me.GetLoginAttemptsOperationCompleted Is Nothing) Then
                Me.GetLoginAttemptsOperationCompleted = AddressOf Me.OnGetLoginAttemptsOperationCompleted
            End If
            ' The array keeps sak and user in the order of GetLoginAttempts' parameters.
            Me.InvokeAsync("GetLoginAttempts", New Object() {sak, user}, Me.GetLoginAttemptsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLoginAttemptsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLoginAttemptsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The count stays in the Results array handed to
                ' GetLoginAttemptsCompletedEventArgs.
                RaiseEvent GetLoginAttemptsCompleted(Me, New GetLoginAttemptsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Despite the name, the service is only asked to return a string for the given key. No
        ''' local cryptography is used anywhere in this code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/SHA1_Encrypt", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SHA1_Encrypt(ByVal sak As String, ByVal key As String) As String
            ' The key is sent in the request body and the hash is computed by the service. Nothing
            ' is hashed locally before the call.
            Dim results() As Object = Me.Invoke("SHA1_Encrypt", New Object() {sak, key})
            ' A Nothing value gives Nothing, not an empty string, so callers comparing the result
            ' must allow for it.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SHA1_EncryptAsync(ByVal sak As String, ByVal key As String)
            ' With Nothing as userState, the completion cannot be tied to which key was sent.
            Me.SHA1_EncryptAsync(sak, key, Nothing)
        End Sub
        
        Public Overloads Sub SHA1_EncryptAsync(ByVal sak As String, ByVal key As String, ByVal userState As Object)
            If (Me.SHA1_EncryptOperationCompleted Is Nothing) Then
                Me.SHA1_EncryptOperationCompleted = AddressOf Me.OnSHA1_EncryptOperationCompleted
            End If
            ' The key travels the same way as in the synchronous call. Only the point where the
            ' result is delivered differs.
            Me.InvokeAsync("SHA1_Encrypt", New Object() {sak, key}, Me.SHA1_EncryptOperationCompleted, userState)
        End Sub
        
        Private Sub OnSHA1_EncryptOperationCompleted(ByVal arg As Object)
            If (Not (Me.SHA1_EncryptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned string is handed to SHA1_EncryptCompletedEventArgs inside Results.
                RaiseEvent SHA1_EncryptCompleted(Me, New SHA1_EncryptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetStandardForeColor takes site and a timeleft Integer, and it returns the Color type as
        ''' the reply deserializes it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStandardForeColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStandardForeColor(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer) As Color
            ' timeleft is the third element, so the array order must match sak, site, timeleft.
            Dim results() As Object = Me.Invoke("GetStandardForeColor", New Object() {sak, site, timeleft})
            ' timeleft goes out as an integer element, and the reply is cast straight to Color
            ' with no range or fallback handling here.
            Return CType(results(0),Color)
        End Function
        
        Public Overloads Sub GetStandardForeColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer)
            ' Shares the Nothing userState with every other userState-free call, as described for
            ' the overloads above.
            Me.GetStandardForeColorAsync(sak, site, timeleft, Nothing)
        End Sub
        
        Public Overloads Sub GetStandardForeColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer, ByVal userState As Object)
            If (Me.GetStandardForeColorOperationCompleted Is Nothing) Then
                Me.GetStandardForeColorOperationCompleted = AddressOf Me.OnGetStandardForeColorOperationCompleted
            End If
            ' The same three values as the synchronous call, in the same order.
            Me.InvokeAsync("GetStandardForeColor", New Object() {sak, site, timeleft}, Me.GetStandardForeColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStandardForeColorOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStandardForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Color is left in Results for GetStandardForeColorCompletedEventArgs to
                ' expose.
                RaiseEvent GetStandardForeColorCompleted(Me, New GetStandardForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Its request matches GetStandardForeColor, and only the method name and SOAPAction select
        ''' the back color.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStandardBackColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStandardBackColor(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer) As Color
            Dim results() As Object = Me.Invoke("GetStandardBackColor", New Object() {sak, site, timeleft})
            ' The reply is cast straight to Color, as in GetStandardForeColor.
            Return CType(results(0),Color)
        End Function
        
        Public Overloads Sub GetStandardBackColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer)
            ' Passing Nothing as userState means only one such call can be pending at a time.
            Me.GetStandardBackColorAsync(sak, site, timeleft, Nothing)
        End Sub
        
    End Class
    
End Namespace
