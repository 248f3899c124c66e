' Client-side SOAP proxy calls for shift, paid-time-off and offline-time operations on a remote
' web service, each exposed as a blocking method plus a pair of event-based asynchronous
' overloads. A blocking method packs its arguments into an object array in declared order, hands
' it to Invoke together with its own method name, and casts the first element of the returned
' array to its declared return type. The shorter asynchronous overload adds a Nothing user state
' and defers to the longer one, which lazily creates a per-operation completion delegate and
' passes it to InvokeAsync. When a call finishes, the matching private handler wraps the
' framework's completion arguments in an operation-specific event args object and raises the
' completed event, but only while a handler is attached.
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
        ''' Document/literal wrapped binding: the SOAP action and the request and response
        ''' namespaces must match what the service publishes, and the arguments travel as child
        ''' elements of one wrapper element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetFileAgent", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFileAgent(ByVal sak As String, ByVal site As String) As String
            ' Invoke finds this method's SOAP metadata through the name string, so the string must
            ' stay equal to the method name; it serializes the array positionally against this
            ' method's parameters, so the array order must follow the parameter list. The call
            ' blocks until the response arrives, and a SOAP fault or transport error surfaces as
            ' an exception rather than as a return value.
            Dim results() As Object = Me.Invoke("GetFileAgent", New Object() {sak, site})
            ' The return value is the first element of the results array; when the response
            ' carries no value, CType of Nothing to String yields Nothing rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetFileAgentAsync(ByVal sak As String, ByVal site As String)
            Me.GetFileAgentAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetFileAgentAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and cached in the
            ' field, so later calls on this instance reuse the same delegate.
            If (Me.GetFileAgentOperationCompleted Is Nothing) Then
                Me.GetFileAgentOperationCompleted = AddressOf Me.OnGetFileAgentOperationCompleted
            End If
            ' InvokeAsync returns at once; the delegate runs when the exchange ends, posted
            ' through the synchronization context captured at this call, and the same userState
            ' value can be handed to CancelAsync to cancel this pending call.
            Me.InvokeAsync("GetFileAgent", New Object() {sak, site}, Me.GetFileAgentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GetFileAgentAsync; its parameter is typed Object because it is
        ''' called through a SendOrPostCallback delegate.
        ''' </summary>
        Private Sub OnGetFileAgentOperationCompleted(ByVal arg As Object)
            ' GetFileAgentCompletedEvent is the event's backing delegate and is Nothing while no
            ' handler is attached, in which case the outcome, including any error, is discarded.
            If (Not (Me.GetFileAgentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged, so a handler
                ' must check Error and Cancelled before relying on the results.
                RaiseEvent GetFileAgentCompleted(Me, New GetFileAgentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteShifts", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteShifts(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' The time zone standard name travels as a plain string argument after the site, and
            ' the shifts come back as a DataSet deserialized from the response.
            Dim results() As Object = Me.Invoke("GetSiteShifts", New Object() {sak, site, tzStandardName})
            ' If the response holds no DataSet the cast yields Nothing, so callers should test for
            ' Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload; the three service arguments are forwarded unchanged with a Nothing
        ''' user state.
        ''' </summary>
        Public Overloads Sub GetSiteShiftsAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String)
            Me.GetSiteShiftsAsync(sak, site, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub GetSiteShiftsAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' One-time delegate creation, as in the GetFileAgent path; the field is shared by
            ' every GetSiteShiftsAsync call on this instance.
            If (Me.GetSiteShiftsOperationCompleted Is Nothing) Then
                Me.GetSiteShiftsOperationCompleted = AddressOf Me.OnGetSiteShiftsOperationCompleted
            End If
            ' The array must list the same three values in the same order as the blocking
            ' GetSiteShifts call.
            Me.InvokeAsync("GetSiteShifts", New Object() {sak, site, tzStandardName}, Me.GetSiteShiftsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteShiftsOperationCompleted(ByVal arg As Object)
            ' With no subscriber the DataSet result is dropped, so a handler must be attached by
            ' the time the call completes.
            If (Not (Me.GetSiteShiftsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteShiftsCompleted(Me, New GetSiteShiftsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetShiftByID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShiftByID(ByVal sak As String, ByVal rid As Integer, ByVal tzStandardName As String) As System.Data.DataSet
            ' rid is an Integer and is serialized as an XML integer, unlike the site and GUID
            ' string identifiers used elsewhere in this class.
            Dim results() As Object = Me.Invoke("GetShiftByID", New Object() {sak, rid, tzStandardName})
            ' A missing DataSet in the reply becomes Nothing here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetShiftByIDAsync(ByVal sak As String, ByVal rid As Integer, ByVal tzStandardName As String)
            Me.GetShiftByIDAsync(sak, rid, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub GetShiftByIDAsync(ByVal sak As String, ByVal rid As Integer, ByVal tzStandardName As String, ByVal userState As Object)
            ' Delegate cached on first use so repeated GetShiftByIDAsync calls reuse it.
            If (Me.GetShiftByIDOperationCompleted Is Nothing) Then
                Me.GetShiftByIDOperationCompleted = AddressOf Me.OnGetShiftByIDOperationCompleted
            End If
            ' Argument order sak, rid, tzStandardName must match the synchronous call and the
            ' parameter list.
            Me.InvokeAsync("GetShiftByID", New Object() {sak, rid, tzStandardName}, Me.GetShiftByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShiftByIDOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is subscribed.
            If (Not (Me.GetShiftByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation-specific args type receives the raw results array; which element
                ' it reads is defined by that type.
                RaiseEvent GetShiftByIDCompleted(Me, New GetShiftByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Shift", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Shift(ByVal sak As String, ByVal site As String, ByVal shift_no As String, ByVal shift_name As String, ByVal shift_start As Date, ByVal shift_end As Date, ByVal dw_sun As Boolean, ByVal dw_mon As Boolean, ByVal dw_tue As Boolean, ByVal dw_wed As Boolean, ByVal dw_thu As Boolean, ByVal dw_fri As Boolean, ByVal dw_sat As Boolean, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal tzStandardName As String) As Boolean
            ' Eighteen values are sent positionally: key and site, shift number and name, start
            ' and end, seven day-of-week flags from dw_sun to dw_sat, then active, user, url, the
            ' integer rid and the time zone name. Adding or reordering a parameter needs the same
            ' change here and in both asynchronous overloads.
            Dim results() As Object = Me.Invoke("Update_Shift", New Object() {sak, site, shift_no, shift_name, shift_start, shift_end, dw_sun, dw_mon, dw_tue, dw_wed, dw_thu, dw_fri, dw_sat, active, user, url, rid, tzStandardName})
            ' With Option Strict Off, a reply with no value converts to False, so False can mean
            ' either a refused update or an empty reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Update_ShiftAsync(ByVal sak As String, ByVal site As String, ByVal shift_no As String, ByVal shift_name As String, ByVal shift_start As Date, ByVal shift_end As Date, ByVal dw_sun As Boolean, ByVal dw_mon As Boolean, ByVal dw_tue As Boolean, ByVal dw_wed As Boolean, ByVal dw_thu As Boolean, ByVal dw_fri As Boolean, ByVal dw_sat As Boolean, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal tzStandardName As String)
            ' Forwards all eighteen values plus a Nothing user state.
            Me.Update_ShiftAsync(sak, site, shift_no, shift_name, shift_start, shift_end, dw_sun, dw_mon, dw_tue, dw_wed, dw_thu, dw_fri, dw_sat, active, user, url, rid, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub Update_ShiftAsync(ByVal sak As String, ByVal site As String, ByVal shift_no As String, ByVal shift_name As String, ByVal shift_start As Date, ByVal shift_end As Date, ByVal dw_sun As Boolean, ByVal dw_mon As Boolean, ByVal dw_tue As Boolean, ByVal dw_wed As Boolean, ByVal dw_thu As Boolean, ByVal dw_fri As Boolean, ByVal dw_sat As Boolean, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazy creation keeps a single completion delegate for all Update_Shift asynchronous
            ' calls on this instance.
            If (Me.Update_ShiftOperationCompleted Is Nothing) Then
                Me.Update_ShiftOperationCompleted = AddressOf Me.OnUpdate_ShiftOperationCompleted
            End If
            ' This array must stay identical in content and order to the one in the blocking
            ' Update_Shift.
            Me.InvokeAsync("Update_Shift", New Object() {sak, site, shift_no, shift_name, shift_start, shift_end, dw_sun, dw_mon, dw_tue, dw_wed, dw_thu, dw_fri, dw_sat, active, user, url, rid, tzStandardName}, Me.Update_ShiftOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_ShiftOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached, so a failed update goes unreported in
            ' that case.
            If (Not (Me.Update_ShiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_ShiftCompleted(Me, New Update_ShiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Personnel_PTOAdd", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Personnel_PTOAdd(ByVal sak As String, ByVal PERSONNELGUID As String, ByVal startDate As Date, ByVal endDate As Date, ByVal tzStandardName As String) As Boolean
            ' startDate and endDate are sent as Date values alongside the time zone name; no check
            ' that startDate precedes endDate happens on this side.
            Dim results() As Object = Me.Invoke("Personnel_PTOAdd", New Object() {sak, PERSONNELGUID, startDate, endDate, tzStandardName})
            ' As with Update_Shift, an empty reply converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Personnel_PTOAddAsync(ByVal sak As String, ByVal PERSONNELGUID As String, ByVal startDate As Date, ByVal endDate As Date, ByVal tzStandardName As String)
            ' Supplies Nothing as the user state.
            Me.Personnel_PTOAddAsync(sak, PERSONNELGUID, startDate, endDate, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub Personnel_PTOAddAsync(ByVal sak As String, ByVal PERSONNELGUID As String, ByVal startDate As Date, ByVal endDate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Completion delegate created once per instance and reused.
            If (Me.Personnel_PTOAddOperationCompleted Is Nothing) Then
                Me.Personnel_PTOAddOperationCompleted = AddressOf Me.OnPersonnel_PTOAddOperationCompleted
            End If
            ' Argument order matches the blocking Personnel_PTOAdd.
            Me.InvokeAsync("Personnel_PTOAdd", New Object() {sak, PERSONNELGUID, startDate, endDate, tzStandardName}, Me.Personnel_PTOAddOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonnel_PTOAddOperationCompleted(ByVal arg As Object)
            ' Completion is only surfaced when a handler is attached.
            If (Not (Me.Personnel_PTOAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Personnel_PTOAddCompleted(Me, New Personnel_PTOAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Personnel_PTOremove", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Personnel_PTOremove(ByVal sak As String, ByVal PTOGUID As String) As Boolean
            ' Only the key and the GUID string are sent; the GUID is passed as text, not parsed or
            ' validated here.
            Dim results() As Object = Me.Invoke("Personnel_PTOremove", New Object() {sak, PTOGUID})
            ' False is returned both for a negative reply and for a reply with no value.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Personnel_PTOremoveAsync(ByVal sak As String, ByVal PTOGUID As String)
            ' Forwards with a Nothing user state.
            Me.Personnel_PTOremoveAsync(sak, PTOGUID, Nothing)
        End Sub
        
        Public Overloads Sub Personnel_PTOremoveAsync(ByVal sak As String, ByVal PTOGUID As String, ByVal userState As Object)
            ' Delegate cached on first asynchronous removal.
            If (Me.Personnel_PTOremoveOperationCompleted Is Nothing) Then
                Me.Personnel_PTOremoveOperationCompleted = AddressOf Me.OnPersonnel_PTOremoveOperationCompleted
            End If
            ' Same two arguments in the same order as the blocking call.
            Me.InvokeAsync("Personnel_PTOremove", New Object() {sak, PTOGUID}, Me.Personnel_PTOremoveOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonnel_PTOremoveOperationCompleted(ByVal arg As Object)
            ' With no subscriber the Boolean outcome and any error are dropped.
            If (Not (Me.Personnel_PTOremoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Personnel_PTOremoveCompleted(Me, New Personnel_PTOremoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Personnel_Offline_Times", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Personnel_Offline_Times(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Queries by site and payroll id within the startTime to endTime window, interpreted
            ' with the given time zone name, and returns the matching rows as a DataSet.
            Dim results() As Object = Me.Invoke("Personnel_Offline_Times", New Object() {sak, site, payroll_id, startTime, endTime, tzStandardName})
            ' A reply without a DataSet yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Personnel_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String)
            ' Supplies Nothing as the user state.
            Me.Personnel_Offline_TimesAsync(sak, site, payroll_id, startTime, endTime, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub Personnel_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Delegate created once and shared across calls.
            If (Me.Personnel_Offline_TimesOperationCompleted Is Nothing) Then
                Me.Personnel_Offline_TimesOperationCompleted = AddressOf Me.OnPersonnel_Offline_TimesOperationCompleted
            End If
            ' Six arguments in the same order as the blocking Personnel_Offline_Times.
            Me.InvokeAsync("Personnel_Offline_Times", New Object() {sak, site, payroll_id, startTime, endTime, tzStandardName}, Me.Personnel_Offline_TimesOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonnel_Offline_TimesOperationCompleted(ByVal arg As Object)
            ' No event is raised without a subscriber.
            If (Not (Me.Personnel_Offline_TimesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Personnel_Offline_TimesCompleted(Me, New Personnel_Offline_TimesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Personnel_Shift", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Personnel_Shift(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal shiftdate As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Takes a single shiftdate instead of a start and end range, and returns the result as
            ' a DataSet.
            Dim results() As Object = Me.Invoke("Personnel_Shift", New Object() {sak, site, payroll_id, shiftdate, tzStandardName})
            ' Cast yields Nothing when the reply has no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Personnel_ShiftAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal shiftdate As Date, ByVal tzStandardName As String)
            ' Forwards with a Nothing user state.
            Me.Personnel_ShiftAsync(sak, site, payroll_id, shiftdate, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub Personnel_ShiftAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal shiftdate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Delegate cached on first use.
            If (Me.Personnel_ShiftOperationCompleted Is Nothing) Then
                Me.Personnel_ShiftOperationCompleted = AddressOf Me.OnPersonnel_ShiftOperationCompleted
            End If
            ' Argument order must match the blocking Personnel_Shift.
            Me.InvokeAsync("Personnel_Shift", New Object() {sak, site, payroll_id, shiftdate, tzStandardName}, Me.Personnel_ShiftOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonnel_ShiftOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.Personnel_ShiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Personnel_ShiftCompleted(Me, New Personnel_ShiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Personnel_Site_Offline_Times", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Personnel_Site_Offline_Times(ByVal sak As String, ByVal site As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Same query shape as Personnel_Offline_Times without payroll_id, so the array holds
            ' five values rather than six and the time window applies to the whole site.
            Dim results() As Object = Me.Invoke("Personnel_Site_Offline_Times", New Object() {sak, site, startTime, endTime, tzStandardName})
            ' A reply without a DataSet becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Personnel_Site_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String)
            ' Supplies Nothing as the user state.
            Me.Personnel_Site_Offline_TimesAsync(sak, site, startTime, endTime, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub Personnel_Site_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' One delegate per instance, created on the first asynchronous call.
            If (Me.Personnel_Site_Offline_TimesOperationCompleted Is Nothing) Then
                Me.Personnel_Site_Offline_TimesOperationCompleted = AddressOf Me.OnPersonnel_Site_Offline_TimesOperationCompleted
            End If
            ' Five arguments in the same order as the blocking call.
            Me.InvokeAsync("Personnel_Site_Offline_Times", New Object() {sak, site, startTime, endTime, tzStandardName}, Me.Personnel_Site_Offline_TimesOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonnel_Site_Offline_TimesOperationCompleted(ByVal arg As Object)
            ' Results are dropped when no handler is subscribed.
            If (Not (Me.Personnel_Site_Offline_TimesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Personnel_Site_Offline_TimesCompleted(Me, New Personnel_Site_Offline_TimesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Resource_OfflineAdd", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Resource_OfflineAdd(ByVal sak As String, ByVal RESOURCEGUID As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String) As Boolean
            ' The resource is identified by a GUID string and the window by startTime and endTime
            ' plus the time zone name; the times are sent without any ordering check here.
            Dim results() As Object = Me.Invoke("Resource_OfflineAdd", New Object() {sak, RESOURCEGUID, startTime, endTime, tzStandardName})
            ' An empty reply converts to False, the same as a negative one.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Resource_OfflineAddAsync(ByVal sak As String, ByVal RESOURCEGUID As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String)
            ' Forwards with a Nothing user state.
            Me.Resource_OfflineAddAsync(sak, RESOURCEGUID, startTime, endTime, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub Resource_OfflineAddAsync(ByVal sak As String, ByVal RESOURCEGUID As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Completion delegate built once and reused.
            If (Me.Resource_OfflineAddOperationCompleted Is Nothing) Then
                Me.Resource_OfflineAddOperationCompleted = AddressOf Me.OnResource_OfflineAddOperationCompleted
            End If
            ' Argument order matches the blocking Resource_OfflineAdd.
            Me.InvokeAsync("Resource_OfflineAdd", New Object() {sak, RESOURCEGUID, startTime, endTime, tzStandardName}, Me.Resource_OfflineAddOperationCompleted, userState)
        End Sub
        
        Private Sub OnResource_OfflineAddOperationCompleted(ByVal arg As Object)
            ' No event without a subscriber, so errors are not reported in that case.
            If (Not (Me.Resource_OfflineAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Resource_OfflineAddCompleted(Me, New Resource_OfflineAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Resource_OfflineRemove", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Resource_OfflineRemove(ByVal sak As String, ByVal offlineRGUID As String) As Boolean
            ' Removes by the offline record's GUID string; only the key and that string are sent.
            Dim results() As Object = Me.Invoke("Resource_OfflineRemove", New Object() {sak, offlineRGUID})
            ' False covers both a negative reply and a reply with no value.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Resource_OfflineRemoveAsync(ByVal sak As String, ByVal offlineRGUID As String)
            ' Supplies Nothing as the user state.
            Me.Resource_OfflineRemoveAsync(sak, offlineRGUID, Nothing)
        End Sub
        
        Public Overloads Sub Resource_OfflineRemoveAsync(ByVal sak As String, ByVal offlineRGUID As String, ByVal userState As Object)
            ' Delegate cached on first asynchronous removal.
            If (Me.Resource_OfflineRemoveOperationCompleted Is Nothing) Then
                Me.Resource_OfflineRemoveOperationCompleted = AddressOf Me.OnResource_OfflineRemoveOperationCompleted
            End If
            ' Same two arguments in the same order as the blocking call.
            Me.InvokeAsync("Resource_OfflineRemove", New Object() {sak, offlineRGUID}, Me.Resource_OfflineRemoveOperationCompleted, userState)
        End Sub
        
        Private Sub OnResource_OfflineRemoveOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.Resource_OfflineRemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Resource_OfflineRemoveCompleted(Me, New Resource_OfflineRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Resource_Offline_Times", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Resource_Offline_Times(ByVal sak As String, ByVal site As String, ByVal rscName As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Looks up the resource by name string rather than by GUID, within a site and a time
            ' window, and returns the rows as a DataSet.
            Dim results() As Object = Me.Invoke("Resource_Offline_Times", New Object() {sak, site, rscName, startTime, endTime, tzStandardName})
            ' A missing DataSet in the reply becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Resource_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal rscName As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String)
            ' Forwards the six service arguments with a Nothing user state.
            Me.Resource_Offline_TimesAsync(sak, site, rscName, startTime, endTime, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub Resource_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal rscName As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' The completion delegate is created once and cached in the field, so all
            ' Resource_Offline_TimesAsync calls on this instance share it.
            If (Me.Resource_Offline_TimesOperationCompleted Is Nothing) Then
                Me.Resource_Offline_TimesOperationCompleted = AddressOf Me.OnResource_Offline_TimesOperationCompleted
            End If
            ' Six arguments in the same order as the blocking Resource_Offline_Times; the call
            ' returns immediately and completion is reported through the cached delegate.
            Me.InvokeAsync("Resource_Offline_Times", New Object() {sak, site, rscName, startTime, endTime, tzStandardName}, Me.Resource_Offline_TimesOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
