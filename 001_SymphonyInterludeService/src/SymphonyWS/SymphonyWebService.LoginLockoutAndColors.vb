' Provides client calls to a remote SOAP service for staff schedule days, current staff status,
' login-attempt counts and lockout settings, a string operation named SHA1_Encrypt, and colours
' chosen from a site and a time-left value. Each operation has a blocking method that calls Invoke
' and unpacks element 0 of the returned array. It also has Async overloads that call InvokeAsync
' and pass completion through a private handler into a public Completed event. The name string
' given to Invoke or InvokeAsync must match the attributed method of that name, because the
' library reads the SOAP action, namespaces and parameter list from it.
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
        ''' Starts the update without blocking the caller. The array below is sent in this exact
        ''' parameter order, so adding or reordering a parameter means changing both this array and
        ''' the UpdateStaffScheduleDay method whose SOAP metadata InvokeAsync finds by that name.
        ''' The url argument is a value sent to the service; it is not the endpoint held in Me.Url.
        ''' userState comes back unchanged in the completion event and is the key that CancelAsync
        ''' uses to cancel this particular call.
        ''' </summary>
        Public Overloads Sub UpdateStaffScheduleDayAsync(ByVal sak As String, ByVal recurring As Boolean, ByVal pnlGuid As String, ByVal spaguid As String, ByVal phrguid As String, ByVal started As Date, ByVal ended As Date, ByVal site As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The completion delegate is created on first use and stored in a field, so every
            ' later call reuses the same instance instead of building a new one.
            If (Me.UpdateStaffScheduleDayOperationCompleted Is Nothing) Then
                Me.UpdateStaffScheduleDayOperationCompleted = AddressOf Me.OnUpdateStaffScheduleDayOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. The stored
            ' delegate receives an InvokeCompletedEventArgs when the call finishes, fails or is
            ' cancelled. It runs on the synchronization context that was current when this line
            ' ran, for example the UI thread of a Windows Forms caller.
            Me.InvokeAsync("UpdateStaffScheduleDay", New Object() {sak, recurring, pnlGuid, spaguid, phrguid, started, ended, site, user, url, tzStandardName}, Me.UpdateStaffScheduleDayOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the library's completion callback into the public event. arg is the
        ''' InvokeCompletedEventArgs that InvokeAsync produces, so the cast matches for calls
        ''' started by the method above.
        ''' </summary>
        Private Sub OnUpdateStaffScheduleDayOperationCompleted(ByVal arg As Object)
            ' UpdateStaffScheduleDayCompletedEvent is the event's hidden backing field. With no
            ' handler attached, the cast and the event-args allocation are skipped, and the
            ' outcome, including any error, is dropped without notice.
            If (Not (Me.UpdateStaffScheduleDayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as they are. A failed or
                ' cancelled call still raises this event, so handlers must check Error and
                ' Cancelled before they use any result.
                RaiseEvent UpdateStaffScheduleDayCompleted(Me, New UpdateStaffScheduleDayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with wrapped parameters means the request body is one element named
        ''' after the operation in RequestNamespace, with each parameter as a child element in
        ''' declaration order. The first string is sent as the SOAPAction header. All of these
        ''' strings must agree with the service description, or the call is not matched.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteStaffScheduleDay", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteStaffScheduleDay(ByVal sak As String, ByVal recurring As Boolean, ByVal pnlGuid As String, ByVal spaguid As String, ByVal phrguid As String, ByVal site As String, ByVal user As String, ByVal url As String) As Boolean
            ' Invoke blocks the calling thread until the response arrives. A SOAP fault surfaces
            ' as a SoapException and a transport failure as a WebException, so no Boolean is
            ' returned in those cases. Unlike the update call, this call sends no start, end or
            ' time-zone values.
            Dim results() As Object = Me.Invoke("DeleteStaffScheduleDay", New Object() {sak, recurring, pnlGuid, spaguid, phrguid, site, user, url})
            ' Element 0 of results holds the operation's return value, converted here to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteStaffScheduleDayAsync(ByVal sak As String, ByVal recurring As Boolean, ByVal pnlGuid As String, ByVal spaguid As String, ByVal phrguid As String, ByVal site As String, ByVal user As String, ByVal url As String)
            ' Passes Nothing as userState, so several pending calls started through this overload
            ' cannot be told apart in their completion events or cancelled one by one.
            Me.DeleteStaffScheduleDayAsync(sak, recurring, pnlGuid, spaguid, phrguid, site, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' If userState is not Nothing and another call with the same state object is still
        ''' pending, the library throws. Give each concurrent call its own state object.
        ''' </summary>
        Public Overloads Sub DeleteStaffScheduleDayAsync(ByVal sak As String, ByVal recurring As Boolean, ByVal pnlGuid As String, ByVal spaguid As String, ByVal phrguid As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteStaffScheduleDayOperationCompleted Is Nothing) Then
                Me.DeleteStaffScheduleDayOperationCompleted = AddressOf Me.OnDeleteStaffScheduleDayOperationCompleted
            End If
            ' The array matches the synchronous DeleteStaffScheduleDay parameter list position by
            ' position: sak, recurring, the three guid strings, site, user, url.
            Me.InvokeAsync("DeleteStaffScheduleDay", New Object() {sak, recurring, pnlGuid, spaguid, phrguid, site, user, url}, Me.DeleteStaffScheduleDayOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteStaffScheduleDayOperationCompleted(ByVal arg As Object)
            ' The subscriber check happens only at completion time, so a handler attached after
            ' the call started still receives this event.
            If (Not (Me.DeleteStaffScheduleDayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer is in invokeArgs.Results(0) and is handed over inside
                ' DeleteStaffScheduleDayCompletedEventArgs, together with the error and
                ' cancellation state.
                RaiseEvent DeleteStaffScheduleDayCompleted(Me, New DeleteStaffScheduleDayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the status as a new DataSet built by deserializing the response XML. Changes the
        ''' caller makes to it stay local to this process.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCurrentStaffStatus", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentStaffStatus(ByVal sak As String, ByVal staffid As String) As System.Data.DataSet
            ' Only sak and staffid are sent; no site or user value is part of this request.
            Dim results() As Object = Me.Invoke("GetCurrentStaffStatus", New Object() {sak, staffid})
            ' If the response carries no DataSet, results(0) is Nothing and the cast returns
            ' Nothing, so callers should test for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCurrentStaffStatusAsync(ByVal sak As String, ByVal staffid As String)
            ' Forwards to the overload below with a userState of Nothing.
            Me.GetCurrentStaffStatusAsync(sak, staffid, Nothing)
        End Sub
        
        Public Overloads Sub GetCurrentStaffStatusAsync(ByVal sak As String, ByVal staffid As String, ByVal userState As Object)
            If (Me.GetCurrentStaffStatusOperationCompleted Is Nothing) Then
                Me.GetCurrentStaffStatusOperationCompleted = AddressOf Me.OnGetCurrentStaffStatusOperationCompleted
            End If
            ' Starts the request in the background. The result later arrives as Results(0) inside
            ' the completion event rather than as a return value.
            Me.InvokeAsync("GetCurrentStaffStatus", New Object() {sak, staffid}, Me.GetCurrentStaffStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentStaffStatusOperationCompleted(ByVal arg As Object)
            ' The cast and event construction run only when at least one handler is subscribed at
            ' the moment the call completes.
            If (Not (Me.GetCurrentStaffStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetCurrentStaffStatusCompletedEventArgs receives the whole Results array, whose
                ' element 0 is the DataSet.
                RaiseEvent GetCurrentStaffStatusCompleted(Me, New GetCurrentStaffStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared as a Sub, this operation has no return value, but Invoke still waits for the
        ''' response, and a fault still throws on the calling thread.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/RecordLoginAttempt", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RecordLoginAttempt(ByVal sak As String, ByVal user As String, ByVal ip_address As String)
            ' The array that Invoke returns is discarded, because there is no result to unpack.
            Me.Invoke("RecordLoginAttempt", New Object() {sak, user, ip_address})
        End Sub
        
        ''' <summary>
        ''' Forwards to the overload below with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub RecordLoginAttemptAsync(ByVal sak As String, ByVal user As String, ByVal ip_address As String)
            Me.RecordLoginAttemptAsync(sak, user, ip_address, Nothing)
        End Sub
        
        Public Overloads Sub RecordLoginAttemptAsync(ByVal sak As String, ByVal user As String, ByVal ip_address As String, ByVal userState As Object)
            If (Me.RecordLoginAttemptOperationCompleted Is Nothing) Then
                Me.RecordLoginAttemptOperationCompleted = AddressOf Me.OnRecordLoginAttemptOperationCompleted
            End If
            ' Same three arguments as the blocking RecordLoginAttempt, in the same order: sak,
            ' user, ip_address.
            Me.InvokeAsync("RecordLoginAttempt", New Object() {sak, user, ip_address}, Me.RecordLoginAttemptOperationCompleted, userState)
        End Sub
        
        Private Sub OnRecordLoginAttemptOperationCompleted(ByVal arg As Object)
            If (Not (Me.RecordLoginAttemptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result, so the base AsyncCompletedEventArgs is raised. Handlers
                ' learn only whether the call failed or was cancelled, and which userState it
                ' belonged to.
                RaiseEvent RecordLoginAttemptCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only sak and user; unlike RecordLoginAttempt, no ip_address is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ClearLoginAttempts", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ClearLoginAttempts(ByVal sak As String, ByVal user As String)
            ' As with RecordLoginAttempt, Invoke's return array is ignored, and success is known
            ' only because no exception was thrown.
            Me.Invoke("ClearLoginAttempts", New Object() {sak, user})
        End Sub
        
        Public Overloads Sub ClearLoginAttemptsAsync(ByVal sak As String, ByVal user As String)
            Me.ClearLoginAttemptsAsync(sak, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the lazy-delegate pattern of every Async overload here: the
        ''' ClearLoginAttemptsOperationCompleted field is filled once and reused on each later call.
        ''' </summary>
        Public Overloads Sub ClearLoginAttemptsAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            If (Me.ClearLoginAttemptsOperationCompleted Is Nothing) Then
                Me.ClearLoginAttemptsOperationCompleted = AddressOf Me.OnClearLoginAttemptsOperationCompleted
            End If
            Me.InvokeAsync("ClearLoginAttempts", New Object() {sak, user}, Me.ClearLoginAttemptsOperationCompleted, userState)
        End Sub
        
        Private Sub OnClearLoginAttemptsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClearLoginAttemptsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like RecordLoginAttempt, this raises the plain AsyncCompletedEventArgs, because
                ' the operation returns nothing.
                RaiseEvent ClearLoginAttemptsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by site, while GetLoginAttempts is keyed by user. Comparing a user's count with a
        ''' site's limit is left to the caller, because no method here combines the two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetLockOutLimit", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLockOutLimit(ByVal sak As String, ByVal site As String) As Integer
            Dim results() As Object = Me.Invoke("GetLockOutLimit", New Object() {sak, site})
            ' Element 0 is the service's Integer answer.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetLockOutLimitAsync(ByVal sak As String, ByVal site As String)
            ' Forwards to the overload below with a userState of Nothing.
            Me.GetLockOutLimitAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetLockOutLimitAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetLockOutLimitOperationCompleted Is Nothing) Then
                Me.GetLockOutLimitOperationCompleted = AddressOf Me.OnGetLockOutLimitOperationCompleted
            End If
            ' The request carries sak and site, in that order, matching the blocking
            ' GetLockOutLimit.
            Me.InvokeAsync("GetLockOutLimit", New Object() {sak, site}, Me.GetLockOutLimitOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLockOutLimitOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLockOutLimitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer limit is passed to handlers inside GetLockOutLimitCompletedEventArgs
                ' through the Results array.
                RaiseEvent GetLockOutLimitCompleted(Me, New GetLockOutLimitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as GetLockOutLimit (sak and site) but a different operation name and
        ''' SOAPAction, so the two calls cannot be swapped by changing only the attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetLockOutDuration", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLockOutDuration(ByVal sak As String, ByVal site As String) As Integer
            Dim results() As Object = Me.Invoke("GetLockOutDuration", New Object() {sak, site})
            ' Element 0 is the Integer the service returns for the site.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetLockOutDurationAsync(ByVal sak As String, ByVal site As String)
            Me.GetLockOutDurationAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetLockOutDurationAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetLockOutDurationOperationCompleted Is Nothing) Then
                Me.GetLockOutDurationOperationCompleted = AddressOf Me.OnGetLockOutDurationOperationCompleted
            End If
            ' Each Async overload in this class uses its own OperationCompleted field, so starting
            ' this call does not replace the handler of any other pending operation.
            Me.InvokeAsync("GetLockOutDuration", New Object() {sak, site}, Me.GetLockOutDurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLockOutDurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLockOutDurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The duration is handed to subscribers through
                ' GetLockOutDurationCompletedEventArgs, along with error and cancellation flags.
                RaiseEvent GetLockOutDurationCompleted(Me, New GetLockOutDurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads the stored attempt count for one user. The count can only change through
        ''' RecordLoginAttempt and ClearLoginAttempts calls, which need their own round trips.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetLoginAttempts", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLoginAttempts(ByVal sak As String, ByVal user As String) As Integer
            Dim results() As Object = Me.Invoke("GetLoginAttempts", New Object() {sak, user})
            ' Element 0 holds the Integer count.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetLoginAttemptsAsync(ByVal sak As String, ByVal user As String)
            Me.GetLoginAttemptsAsync(sak, user, Nothing)
        End Sub
        
        Public Overloads Sub GetLoginAttemptsAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            If (Me.GetLoginAttemptsOperationCompleted Is Nothing) Then
                Me.GetLoginAttemptsOperationCompleted = AddressOf Me.OnGetLoginAttemptsOperationCompleted
            End If
            ' Only sak and user are sent; no ip_address is part of this request.
            Me.InvokeAsync("GetLoginAttempts", New Object() {sak, user}, Me.GetLoginAttemptsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLoginAttemptsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLoginAttemptsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetLoginAttemptsCompletedEventArgs carries the count in its Results array, and a
                ' failed call still reaches handlers with Error set.
                RaiseEvent GetLoginAttemptsCompleted(Me, New GetLoginAttemptsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The work happens on the service. key leaves this process in the request body, and the
        ''' string returned is exactly what the service sends back; no hashing is done locally.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/SHA1_Encrypt", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SHA1_Encrypt(ByVal sak As String, ByVal key As String) As String
            Dim results() As Object = Me.Invoke("SHA1_Encrypt", New Object() {sak, key})
            ' If the response element is empty, results(0) may be Nothing, and the String cast
            ' then returns Nothing, not an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SHA1_EncryptAsync(ByVal sak As String, ByVal key As String)
            Me.SHA1_EncryptAsync(sak, key, Nothing)
        End Sub
        
        Public Overloads Sub SHA1_EncryptAsync(ByVal sak As String, ByVal key As String, ByVal userState As Object)
            If (Me.SHA1_EncryptOperationCompleted Is Nothing) Then
                Me.SHA1_EncryptOperationCompleted = AddressOf Me.OnSHA1_EncryptOperationCompleted
            End If
            ' The key is sent in the background request exactly as in the blocking call, as the
            ' second element after sak.
            Me.InvokeAsync("SHA1_Encrypt", New Object() {sak, key}, Me.SHA1_EncryptOperationCompleted, userState)
        End Sub
        
        Private Sub OnSHA1_EncryptOperationCompleted(ByVal arg As Object)
            If (Not (Me.SHA1_EncryptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned string reaches handlers through SHA1_EncryptCompletedEventArgs;
                ' with Error set, no usable string is present.
                RaiseEvent SHA1_EncryptCompleted(Me, New SHA1_EncryptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The service chooses the colour from site and timeleft; nothing is computed locally. Each
        ''' call is a network round trip, so colouring many items costs one request per item per
        ''' colour.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStandardForeColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStandardForeColor(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer) As System.Drawing.Color
            ' timeleft goes out as an Integer element after sak and site, in that order.
            Dim results() As Object = Me.Invoke("GetStandardForeColor", New Object() {sak, site, timeleft})
            ' Element 0 is converted to System.Drawing.Color, the return type declared by this
            ' method.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetStandardForeColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer)
            Me.GetStandardForeColorAsync(sak, site, timeleft, Nothing)
        End Sub
        
        Public Overloads Sub GetStandardForeColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer, ByVal userState As Object)
            If (Me.GetStandardForeColorOperationCompleted Is Nothing) Then
                Me.GetStandardForeColorOperationCompleted = AddressOf Me.OnGetStandardForeColorOperationCompleted
            End If
            ' The same three arguments as the blocking overload are queued, with completion routed
            ' to OnGetStandardForeColorOperationCompleted.
            Me.InvokeAsync("GetStandardForeColor", New Object() {sak, site, timeleft}, Me.GetStandardForeColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStandardForeColorOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStandardForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStandardForeColorCompleted(Me, New GetStandardForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fore and back colours are separate operations, so the same site and timeleft need two
        ''' requests to get both.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStandardBackColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStandardBackColor(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer) As System.Drawing.Color
            Dim results() As Object = Me.Invoke("GetStandardBackColor", New Object() {sak, site, timeleft})
            ' The conversion mirrors GetStandardForeColor; only the operation name and SOAPAction
            ' differ.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetStandardBackColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer)
            Me.GetStandardBackColorAsync(sak, site, timeleft, Nothing)
        End Sub
        
        Public Overloads Sub GetStandardBackColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer, ByVal userState As Object)
            If (Me.GetStandardBackColorOperationCompleted Is Nothing) Then
                Me.GetStandardBackColorOperationCompleted = AddressOf Me.OnGetStandardBackColorOperationCompleted
            End If
            ' Uses its own delegate field and event, so handlers for the fore colour never see
            ' back-colour completions.
            Me.InvokeAsync("GetStandardBackColor", New Object() {sak, site, timeleft}, Me.GetStandardBackColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStandardBackColorOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStandardBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStandardBackColorCompleted(Me, New GetStandardBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same inputs as the Standard colour pair but calls a separately named
        ''' operation, so the service can answer differently for the same site and timeleft.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectedForeColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectedForeColor(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer) As System.Drawing.Color
            Dim results() As Object = Me.Invoke("GetProjectedForeColor", New Object() {sak, site, timeleft})
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetProjectedForeColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer)
            Me.GetProjectedForeColorAsync(sak, site, timeleft, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectedForeColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer, ByVal userState As Object)
            If (Me.GetProjectedForeColorOperationCompleted Is Nothing) Then
                Me.GetProjectedForeColorOperationCompleted = AddressOf Me.OnGetProjectedForeColorOperationCompleted
            End If
            ' Completion is delivered through GetProjectedForeColorCompleted and never through the
            ' Standard colour events.
            Me.InvokeAsync("GetProjectedForeColor", New Object() {sak, site, timeleft}, Me.GetProjectedForeColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectedForeColorOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProjectedForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProjectedForeColorCompleted(Me, New GetProjectedForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Back-colour counterpart of GetProjectedForeColor, with the same sak, site, timeleft
        ''' request shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectedBackColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectedBackColor(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer) As System.Drawing.Color
            Dim results() As Object = Me.Invoke("GetProjectedBackColor", New Object() {sak, site, timeleft})
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetProjectedBackColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer)
            Me.GetProjectedBackColorAsync(sak, site, timeleft, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectedBackColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer, ByVal userState As Object)
            If (Me.GetProjectedBackColorOperationCompleted Is Nothing) Then
                Me.GetProjectedBackColorOperationCompleted = AddressOf Me.OnGetProjectedBackColorOperationCompleted
            End If
            ' userState distinguishes several concurrent projected back-colour requests, such as
            ' one per displayed item, when their completions come back.
            Me.InvokeAsync("GetProjectedBackColor", New Object() {sak, site, timeleft}, Me.GetProjectedBackColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectedBackColorOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProjectedBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProjectedBackColorCompleted(Me, New GetProjectedBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the fore colour of the Estimated kind is offered here; there is no matching
        ''' back-colour call for this kind in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetEstimatedForeColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEstimatedForeColor(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer) As System.Drawing.Color
            Dim results() As Object = Me.Invoke("GetEstimatedForeColor", New Object() {sak, site, timeleft})
            ' Element 0 is the colour the service returned, converted in the same way as the other
            ' colour methods.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetEstimatedForeColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer)
            Me.GetEstimatedForeColorAsync(sak, site, timeleft, Nothing)
        End Sub
        
        Public Overloads Sub GetEstimatedForeColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer, ByVal userState As Object)
            If (Me.GetEstimatedForeColorOperationCompleted Is Nothing) Then
                Me.GetEstimatedForeColorOperationCompleted = AddressOf Me.OnGetEstimatedForeColorOperationCompleted
            End If
            ' Queues the request with the same argument order as the blocking
            ' GetEstimatedForeColor.
            Me.InvokeAsync("GetEstimatedForeColor", New Object() {sak, site, timeleft}, Me.GetEstimatedForeColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEstimatedForeColorOperationCompleted(ByVal arg As Object)
            ' As everywhere in this class, the outcome is dropped when no handler is attached to
            ' GetEstimatedForeColorCompleted at completion time.
            If (Not (Me.GetEstimatedForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEstimatedForeColorCompleted(Me, New GetEstimatedForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
