' Wraps remote SOAP operations for timeclocks, site personnel, staff schedules, current staff
' status and activity logging, so callers can reach them as ordinary methods of the client
' protocol class. Each operation follows one path: a blocking method packs its arguments into an
' ordered object array, passes it to Invoke, and casts the first returned value to DataSet or
' Boolean. An Async overload pair hands the same array to InvokeAsync with a callback delegate for
' that operation, and a private handler turns the finished call into a typed Completed event. Each
' callback delegate field is filled on the first async call and then reused by every later call of
' that operation. On the async path, results, errors, cancellation and the caller's userState
' reach code only through those events.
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
        ''' Completion callback for the asynchronous DeleteSiteSkill call; InvokeAsync passes the
        ''' finished operation's InvokeCompletedEventArgs in as a plain Object, which is why the
        ''' parameter is untyped.
        ''' </summary>
        Private Sub OnDeleteSiteSkillOperationCompleted(ByVal arg As Object)
            ' The event's backing field is tested first, so no event args are built when nothing
            ' is subscribed; a completed call with no handler attached is dropped without notice,
            ' including any error it carried.
            If (Not (Me.DeleteSiteSkillCompletedEvent) Is Nothing) Then
                ' The cast assumes the callback always receives InvokeCompletedEventArgs; any
                ' other argument type would throw InvalidCastException here, on the completion
                ' path rather than in the caller.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a subscriber
                ' must check Error and Cancelled itself before it relies on the result.
                RaiseEvent DeleteSiteSkillCompleted(Me, New DeleteSiteSkillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the SOAPAction header and the request and response namespaces. With
        ''' literal use and wrapped style, the arguments become child elements of one request
        ''' element named after the operation. The action string and namespaces must match the
        ''' service description, or the server cannot dispatch the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteTimeclock", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteTimeclock(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives and raises a SoapException for a SOAP
            ' fault, so on this synchronous path failures surface as exceptions, not as a return
            ' value.
            Dim results() As Object = Me.Invoke("GetSiteTimeclock", New Object() {sak, site})
            ' The wrapped response places the return value first, so index 0 holds the DataSet; a
            ' missing value casts to Nothing rather than throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload forwards a Nothing userState, so the completion event gives the caller no
        ''' state object to tell this request apart from other outstanding GetSiteTimeclock calls.
        ''' </summary>
        Public Overloads Sub GetSiteTimeclockAsync(ByVal sak As String, ByVal site As String)
            Me.GetSiteTimeclockAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object is not sent to the server; it only travels with the pending
        ''' operation and comes back in the completed event args.
        ''' </summary>
        Public Overloads Sub GetSiteTimeclockAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate is created only on the first async call and kept in the field, so every
            ' later call reuses one instance that points at the matching handler.
            If (Me.GetSiteTimeclockOperationCompleted Is Nothing) Then
                Me.GetSiteTimeclockOperationCompleted = AddressOf Me.OnGetSiteTimeclockOperationCompleted
            End If
            ' The argument array has the same order as in the synchronous GetSiteTimeclock, so
            ' both paths send identical requests. InvokeAsync returns at once, and the outcome
            ' arrives later through OnGetSiteTimeclockOperationCompleted.
            Me.InvokeAsync("GetSiteTimeclock", New Object() {sak, site}, Me.GetSiteTimeclockOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished GetSiteTimeclockAsync call, whether the call succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub OnGetSiteTimeclockOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteTimeclockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results array; the DataSet sits at index 0 of that
                ' array, as on the synchronous path.
                RaiseEvent GetSiteTimeclockCompleted(Me, New GetSiteTimeclockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same attribute layout as the other operations; only the action name and the element name
        ''' derived from it differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteTimeClockItemsByStaffID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteTimeClockItemsByStaffID(ByVal sak As String, ByVal site As String, ByVal staffid As String) As System.Data.DataSet
            ' All three arguments are Strings, so swapping site and staffid still compiles but
            ' sends each value under the wrong element. The array order sak, site, staffid must
            ' match the service's parameter order.
            Dim results() As Object = Me.Invoke("GetSiteTimeClockItemsByStaffID", New Object() {sak, site, staffid})
            ' A SOAP fault raises an exception from Invoke before this cast is reached, so a
            ' DataSet or Nothing is all this line sees.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteTimeClockItemsByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String)
            ' Delegates to the four-argument overload with a Nothing userState, so both overloads
            ' share one callback setup and one send path.
            Me.GetSiteTimeClockItemsByStaffIDAsync(sak, site, staffid, Nothing)
        End Sub
        
        Public Overloads Sub GetSiteTimeClockItemsByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal userState As Object)
            ' As with the other operations, the callback is set up lazily, so a client that only
            ' makes synchronous calls never creates this delegate.
            If (Me.GetSiteTimeClockItemsByStaffIDOperationCompleted Is Nothing) Then
                Me.GetSiteTimeClockItemsByStaffIDOperationCompleted = AddressOf Me.OnGetSiteTimeClockItemsByStaffIDOperationCompleted
            End If
            ' The array must stay identical in order to the one in GetSiteTimeClockItemsByStaffID,
            ' or the async path would send a request that differs from the synchronous one.
            Me.InvokeAsync("GetSiteTimeClockItemsByStaffID", New Object() {sak, site, staffid}, Me.GetSiteTimeClockItemsByStaffIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteTimeClockItemsByStaffIDOperationCompleted(ByVal arg As Object)
            ' Skips building the event args entirely when no handler is subscribed to
            ' GetSiteTimeClockItemsByStaffIDCompleted.
            If (Not (Me.GetSiteTimeClockItemsByStaffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteTimeClockItemsByStaffIDCompleted(Me, New GetSiteTimeClockItemsByStaffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSitePersonnel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSitePersonnel(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Takes only the access value and site, in that order, and returns whatever DataSet
            ' the service sends back.
            Dim results() As Object = Me.Invoke("GetSitePersonnel", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSitePersonnelAsync(ByVal sak As String, ByVal site As String)
            ' Forwards with Nothing as userState.
            Me.GetSitePersonnelAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetSitePersonnelAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The field stays set for the life of this client instance, so repeated
            ' GetSitePersonnelAsync calls all complete through the same handler.
            If (Me.GetSitePersonnelOperationCompleted Is Nothing) Then
                Me.GetSitePersonnelOperationCompleted = AddressOf Me.OnGetSitePersonnelOperationCompleted
            End If
            ' When several calls may be outstanding at once, pass a distinct userState to the
            ' longer overload so each completion can be matched to its request.
            Me.InvokeAsync("GetSitePersonnel", New Object() {sak, site}, Me.GetSitePersonnelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSitePersonnelOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the Results array, including the DataSet at index 0, is
            ' discarded.
            If (Not (Me.GetSitePersonnelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSitePersonnelCompleted(Me, New GetSitePersonnelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStaffScheduleByStaffID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStaffScheduleByStaffID(ByVal sak As String, ByVal staffid As String, ByVal sdateTime As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' sdateTime is passed as a Date and serialized by the XML serializer, while
            ' tzStandardName goes as a separate string element; this client does no time-zone
            ' conversion of its own before sending. The order is sak, staffid, sdateTime,
            ' tzStandardName, and there is no site argument.
            Dim results() As Object = Me.Invoke("GetStaffScheduleByStaffID", New Object() {sak, staffid, sdateTime, tzStandardName})
            ' The schedule comes back as the DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetStaffScheduleByStaffIDAsync(ByVal sak As String, ByVal staffid As String, ByVal sdateTime As Date, ByVal tzStandardName As String)
            ' Forwards all four values unchanged, plus a Nothing userState.
            Me.GetStaffScheduleByStaffIDAsync(sak, staffid, sdateTime, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub GetStaffScheduleByStaffIDAsync(ByVal sak As String, ByVal staffid As String, ByVal sdateTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' The lazy setup repeats the pattern of the other operations, with its own delegate
            ' field per operation so completions never cross between operations.
            If (Me.GetStaffScheduleByStaffIDOperationCompleted Is Nothing) Then
                Me.GetStaffScheduleByStaffIDOperationCompleted = AddressOf Me.OnGetStaffScheduleByStaffIDOperationCompleted
            End If
            ' The Date is boxed into the object array exactly as in the synchronous call, so both
            ' paths serialize it the same way.
            Me.InvokeAsync("GetStaffScheduleByStaffID", New Object() {sak, staffid, sdateTime, tzStandardName}, Me.GetStaffScheduleByStaffIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStaffScheduleByStaffIDOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, a failed schedule fetch goes unreported on the async path.
            If (Not (Me.GetStaffScheduleByStaffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStaffScheduleByStaffIDCompleted(Me, New GetStaffScheduleByStaffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateStaffScheduleDay", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateStaffScheduleDay(ByVal sak As String, ByVal recurring As Boolean, ByVal pnlGuid As String, ByVal spaguid As String, ByVal phrguid As String, ByVal started As Date, ByVal ended As Date, ByVal site As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Eleven arguments in a fixed order. started and ended are Dates, and tzStandardName
            ' follows url at the end, so the positions must mirror the service's parameter list
            ' exactly.
            Dim results() As Object = Me.Invoke("UpdateStaffScheduleDay", New Object() {sak, recurring, pnlGuid, spaguid, phrguid, started, ended, site, user, url, tzStandardName})
            ' CType of a missing value to Boolean yields False, so an absent result cannot be told
            ' apart from the service reporting False; a fault still raises an exception from
            ' Invoke instead.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UpdateStaffScheduleDayAsync(ByVal sak As String, ByVal recurring As Boolean, ByVal pnlGuid As String, ByVal spaguid As String, ByVal phrguid As String, ByVal started As Date, ByVal ended As Date, ByVal site As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' The short overload forwards all eleven values and adds Nothing as the twelfth,
            ' userState.
            Me.UpdateStaffScheduleDayAsync(sak, recurring, pnlGuid, spaguid, phrguid, started, ended, site, user, url, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub UpdateStaffScheduleDayAsync(ByVal sak As String, ByVal recurring As Boolean, ByVal pnlGuid As String, ByVal spaguid As String, ByVal phrguid As String, ByVal started As Date, ByVal ended As Date, ByVal site As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Creates the callback only when the field is empty, so the first async update pays
            ' for the delegate and later ones reuse it.
            If (Me.UpdateStaffScheduleDayOperationCompleted Is Nothing) Then
                Me.UpdateStaffScheduleDayOperationCompleted = AddressOf Me.OnUpdateStaffScheduleDayOperationCompleted
            End If
            ' The recurring Boolean and the two Dates are boxed into the array; their positions
            ' here must match the synchronous call's array.
            Me.InvokeAsync("UpdateStaffScheduleDay", New Object() {sak, recurring, pnlGuid, spaguid, phrguid, started, ended, site, user, url, tzStandardName}, Me.UpdateStaffScheduleDayOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateStaffScheduleDayOperationCompleted(ByVal arg As Object)
            ' Completion of an async update reaches code only through
            ' UpdateStaffScheduleDayCompleted; with no subscriber, the Boolean outcome is lost.
            If (Not (Me.UpdateStaffScheduleDayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through, so a handler must check them before it
                ' reads the Boolean result.
                RaiseEvent UpdateStaffScheduleDayCompleted(Me, New UpdateStaffScheduleDayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteStaffScheduleDay", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteStaffScheduleDay(ByVal sak As String, ByVal recurring As Boolean, ByVal pnlGuid As String, ByVal spaguid As String, ByVal phrguid As String, ByVal site As String, ByVal user As String, ByVal url As String) As Boolean
            ' Takes the same leading values as UpdateStaffScheduleDay but has no started, ended or
            ' tzStandardName, leaving eight arguments ending with site, user and url.
            Dim results() As Object = Me.Invoke("DeleteStaffScheduleDay", New Object() {sak, recurring, pnlGuid, spaguid, phrguid, site, user, url})
            ' As with the update, a missing return value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteStaffScheduleDayAsync(ByVal sak As String, ByVal recurring As Boolean, ByVal pnlGuid As String, ByVal spaguid As String, ByVal phrguid As String, ByVal site As String, ByVal user As String, ByVal url As String)
            ' Forwards with Nothing as userState.
            Me.DeleteStaffScheduleDayAsync(sak, recurring, pnlGuid, spaguid, phrguid, site, user, url, Nothing)
        End Sub
        
        Public Overloads Sub DeleteStaffScheduleDayAsync(ByVal sak As String, ByVal recurring As Boolean, ByVal pnlGuid As String, ByVal spaguid As String, ByVal phrguid As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Each operation has its own delegate field, so the first delete call creates this one
            ' even if update delegates already exist.
            If (Me.DeleteStaffScheduleDayOperationCompleted Is Nothing) Then
                Me.DeleteStaffScheduleDayOperationCompleted = AddressOf Me.OnDeleteStaffScheduleDayOperationCompleted
            End If
            ' The eight-element array mirrors the synchronous DeleteStaffScheduleDay order
            ' exactly.
            Me.InvokeAsync("DeleteStaffScheduleDay", New Object() {sak, recurring, pnlGuid, spaguid, phrguid, site, user, url}, Me.DeleteStaffScheduleDayOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteStaffScheduleDayOperationCompleted(ByVal arg As Object)
            ' The handler is only invoked for completions that came through this delegate field,
            ' so it raises only DeleteStaffScheduleDayCompleted.
            If (Not (Me.DeleteStaffScheduleDayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteStaffScheduleDayCompleted(Me, New DeleteStaffScheduleDayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCurrentStaffStatus", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentStaffStatus(ByVal sak As String, ByVal staffid As String) As System.Data.DataSet
            ' Two string arguments, sak then staffid, with no site; the status comes back as a
            ' DataSet at index 0.
            Dim results() As Object = Me.Invoke("GetCurrentStaffStatus", New Object() {sak, staffid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCurrentStaffStatusAsync(ByVal sak As String, ByVal staffid As String)
            ' Forwards with a Nothing userState.
            Me.GetCurrentStaffStatusAsync(sak, staffid, Nothing)
        End Sub
        
        Public Overloads Sub GetCurrentStaffStatusAsync(ByVal sak As String, ByVal staffid As String, ByVal userState As Object)
            ' Lazy, once-per-instance delegate setup for this operation.
            If (Me.GetCurrentStaffStatusOperationCompleted Is Nothing) Then
                Me.GetCurrentStaffStatusOperationCompleted = AddressOf Me.OnGetCurrentStaffStatusOperationCompleted
            End If
            ' Same two-element array as the blocking call.
            Me.InvokeAsync("GetCurrentStaffStatus", New Object() {sak, staffid}, Me.GetCurrentStaffStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentStaffStatusOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached to GetCurrentStaffStatusCompleted.
            If (Not (Me.GetCurrentStaffStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCurrentStaffStatusCompleted(Me, New GetCurrentStaffStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCurrentStaffStatusInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentStaffStatusInfo(ByVal sak As String, ByVal staffid As String) As System.Data.DataSet
            ' Same signature and argument order as GetCurrentStaffStatus; only the action name
            ' distinguishes the two requests, so calling the wrong method would still compile and
            ' send.
            Dim results() As Object = Me.Invoke("GetCurrentStaffStatusInfo", New Object() {sak, staffid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCurrentStaffStatusInfoAsync(ByVal sak As String, ByVal staffid As String)
            ' Forwards with a Nothing userState.
            Me.GetCurrentStaffStatusInfoAsync(sak, staffid, Nothing)
        End Sub
        
        Public Overloads Sub GetCurrentStaffStatusInfoAsync(ByVal sak As String, ByVal staffid As String, ByVal userState As Object)
            ' Uses its own delegate field, separate from GetCurrentStaffStatus, so completions of
            ' the two look-alike calls raise different events.
            If (Me.GetCurrentStaffStatusInfoOperationCompleted Is Nothing) Then
                Me.GetCurrentStaffStatusInfoOperationCompleted = AddressOf Me.OnGetCurrentStaffStatusInfoOperationCompleted
            End If
            ' The operation name string must match the attribute's action name, or the async
            ' request would target a different operation than the synchronous one.
            Me.InvokeAsync("GetCurrentStaffStatusInfo", New Object() {sak, staffid}, Me.GetCurrentStaffStatusInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentStaffStatusInfoOperationCompleted(ByVal arg As Object)
            ' Returns quietly when no handler is subscribed.
            If (Not (Me.GetCurrentStaffStatusInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCurrentStaffStatusInfoCompleted(Me, New GetCurrentStaffStatusInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCurrentActivity", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentActivity(ByVal sak As String, ByVal staffid As String) As System.Data.DataSet
            ' Takes sak and staffid only and returns the activity data as a DataSet.
            Dim results() As Object = Me.Invoke("GetCurrentActivity", New Object() {sak, staffid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCurrentActivityAsync(ByVal sak As String, ByVal staffid As String)
            ' Forwards with a Nothing userState.
            Me.GetCurrentActivityAsync(sak, staffid, Nothing)
        End Sub
        
        Public Overloads Sub GetCurrentActivityAsync(ByVal sak As String, ByVal staffid As String, ByVal userState As Object)
            ' The handler bound here raises GetCurrentActivityCompleted.
            If (Me.GetCurrentActivityOperationCompleted Is Nothing) Then
                Me.GetCurrentActivityOperationCompleted = AddressOf Me.OnGetCurrentActivityOperationCompleted
            End If
            ' Sends the same two-element array as the blocking call.
            Me.InvokeAsync("GetCurrentActivity", New Object() {sak, staffid}, Me.GetCurrentActivityOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentActivityOperationCompleted(ByVal arg As Object)
            ' Builds and raises nothing unless a handler is subscribed.
            If (Not (Me.GetCurrentActivityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCurrentActivityCompleted(Me, New GetCurrentActivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/LogTCIByStaffID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogTCIByStaffID(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal tciguid As String, ByVal levelguid As String, ByVal user As String, ByVal url As String) As Boolean
            ' Seven strings in the order sak, site, staffid, tciguid, levelguid, user, url.
            ' Because every argument is a String, a position mistake compiles silently and only
            ' shows up in what the server receives.
            Dim results() As Object = Me.Invoke("LogTCIByStaffID", New Object() {sak, site, staffid, tciguid, levelguid, user, url})
            ' Returns the Boolean at index 0; an absent value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub LogTCIByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal tciguid As String, ByVal levelguid As String, ByVal user As String, ByVal url As String)
            ' Forwards all seven values and adds a Nothing userState.
            Me.LogTCIByStaffIDAsync(sak, site, staffid, tciguid, levelguid, user, url, Nothing)
        End Sub
        
        Public Overloads Sub LogTCIByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal tciguid As String, ByVal levelguid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Creates the callback delegate once per client instance.
            If (Me.LogTCIByStaffIDOperationCompleted Is Nothing) Then
                Me.LogTCIByStaffIDOperationCompleted = AddressOf Me.OnLogTCIByStaffIDOperationCompleted
            End If
            ' The array order must stay in step with LogTCIByStaffID so both paths log the same
            ' thing.
            Me.InvokeAsync("LogTCIByStaffID", New Object() {sak, site, staffid, tciguid, levelguid, user, url}, Me.LogTCIByStaffIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogTCIByStaffIDOperationCompleted(ByVal arg As Object)
            ' An async log call with no subscriber completes without any notice, success or
            ' failure.
            If (Not (Me.LogTCIByStaffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogTCIByStaffIDCompleted(Me, New LogTCIByStaffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/LogActivityByStaffID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogActivityByStaffID(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal tciguid As String, ByVal levelguid As String, ByVal started As String, ByVal ended As String, ByVal comments As String, ByVal user As String, ByVal url As String) As Boolean
            ' Ten arguments. Unlike UpdateStaffScheduleDay, started and ended are Strings here, so
            ' this client passes the caller's text on unchanged, and any date formatting is up to
            ' the caller. comments sits between ended and user.
            Dim results() As Object = Me.Invoke("LogActivityByStaffID", New Object() {sak, site, staffid, tciguid, levelguid, started, ended, comments, user, url})
            ' Returns the Boolean at index 0; a missing value reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub LogActivityByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal tciguid As String, ByVal levelguid As String, ByVal started As String, ByVal ended As String, ByVal comments As String, ByVal user As String, ByVal url As String)
            ' Forwards all ten values plus a Nothing userState.
            Me.LogActivityByStaffIDAsync(sak, site, staffid, tciguid, levelguid, started, ended, comments, user, url, Nothing)
        End Sub
        
        Public Overloads Sub LogActivityByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal tciguid As String, ByVal levelguid As String, ByVal started As String, ByVal ended As String, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Lazily binds OnLogActivityByStaffIDOperationCompleted.
            If (Me.LogActivityByStaffIDOperationCompleted Is Nothing) Then
                Me.LogActivityByStaffIDOperationCompleted = AddressOf Me.OnLogActivityByStaffIDOperationCompleted
            End If
            ' The start and end texts are placed in the array exactly as given, matching the
            ' synchronous call's order.
            Me.InvokeAsync("LogActivityByStaffID", New Object() {sak, site, staffid, tciguid, levelguid, started, ended, comments, user, url}, Me.LogActivityByStaffIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogActivityByStaffIDOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is subscribed.
            If (Not (Me.LogActivityByStaffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogActivityByStaffIDCompleted(Me, New LogActivityByStaffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/LogInByStaffIDAuto", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogInByStaffIDAuto(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal user As String, ByVal url As String) As Boolean
            ' Five arguments: sak, site, staffid, user, url. The result is a Boolean read from
            ' index 0 of the response.
            Dim results() As Object = Me.Invoke("LogInByStaffIDAuto", New Object() {sak, site, staffid, user, url})
            ' A fault raises an exception from Invoke; a missing return value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub LogInByStaffIDAutoAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal user As String, ByVal url As String)
            ' Forwards with a Nothing userState to the six-argument overload.
            Me.LogInByStaffIDAutoAsync(sak, site, staffid, user, url, Nothing)
        End Sub
        
        Public Overloads Sub LogInByStaffIDAutoAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' As for the other operations, the field caches the delegate after the first async
            ' call, and every later call reuses it.
            If (Me.LogInByStaffIDAutoOperationCompleted Is Nothing) Then
                Me.LogInByStaffIDAutoOperationCompleted = AddressOf Me.OnLogInByStaffIDAutoOperationCompleted
            End If
            ' InvokeAsync returns immediately; the outcome reaches the caller only through the
            ' callback stored in LogInByStaffIDAutoOperationCompleted, along with the supplied
            ' userState.
            Me.InvokeAsync("LogInByStaffIDAuto", New Object() {sak, site, staffid, user, url}, Me.LogInByStaffIDAutoOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
