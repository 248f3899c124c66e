' Wraps remote web-service operations as ordinary methods on a SOAP client proxy, offering each as
' a blocking call, asynchronous overloads, or both. The blocking form hands the method name and a
' positional argument array to the base class Invoke, which serializes a wrapped document-literal
' request, waits for the reply and returns the response values; the first value is cast to the
' declared return type. The asynchronous form caches a completion delegate in a per-operation
' field on first use and starts the request with InvokeAsync. When the request finishes, the base
' class calls that delegate, and a private handler repackages the outcome into a typed event args
' object and raises the operation's Completed event. The cached delegates and event subscriptions
' are shared state on the proxy instance, so a handler must be attached before a call finishes to
' receive its result.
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
        ''' Starts GetOperatingHours without blocking; the reply arrives through the
        ''' GetOperatingHoursCompleted event. userState comes back unchanged in the event args, so a
        ''' caller with several requests in flight can tell the replies apart, and CancelAsync uses
        ''' it to pick which call to abort.
        ''' </summary>
        Public Overloads Sub GetOperatingHoursAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate is built once and kept in the field, so later calls reuse it instead of
            ' creating a new one; whichever asynchronous overload runs first sets it up.
            If (Me.GetOperatingHoursOperationCompleted Is Nothing) Then
                Me.GetOperatingHoursOperationCompleted = AddressOf Me.OnGetOperatingHoursOperationCompleted
            End If
            ' The string must match this class's method name exactly, because the base class finds
            ' that method by name to read its SOAP attribute; the array must list sak, then site,
            ' in signature order.
            Me.InvokeAsync("GetOperatingHours", New Object() {sak, site}, Me.GetOperatingHoursOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the request ends, posting it through the asynchronous
        ''' operation captured at the start, so under a UI synchronization context the event is
        ''' raised on the thread that began the call.
        ''' </summary>
        Private Sub OnGetOperatingHoursOperationCompleted(ByVal arg As Object)
            ' GetOperatingHoursCompletedEvent is the hidden delegate field VB creates for the
            ' event; the test skips building event args when nobody listens, and a result with no
            ' subscriber is dropped.
            If (Not (Me.GetOperatingHoursCompletedEvent) Is Nothing) Then
                ' The callback parameter is typed as Object, but the base class passes
                ' InvokeCompletedEventArgs holding the response values, any exception, the cancel
                ' flag and the userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as they are, so a faulted or cancelled call
                ' still raises the event; subscribers must check both before they use the result.
                RaiseEvent GetOperatingHoursCompleted(Me, New GetOperatingHoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With wrapped literal style, the request body is a single element named after the
        ''' operation in the request namespace, with one child element for each parameter. The first
        ''' attribute argument becomes the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetJobSchedules", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobSchedules(ByVal sak As String, ByVal site As String, ByVal ScheduleDate As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Blocks until the reply is parsed. A server fault is thrown here as a SoapException,
            ' not returned. ScheduleDate is written as an XML dateTime, and tzStandardName travels
            ' beside it as plain text.
            Dim results() As Object = Me.Invoke("GetJobSchedules", New Object() {sak, site, ScheduleDate, tzStandardName})
            ' Index zero of results is the operation's return value. If it is Nothing, the cast
            ' returns Nothing rather than failing, so callers should check it before they read
            ' Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, which leaves the caller nothing to tell overlapping
        ''' GetJobSchedules replies apart by.
        ''' </summary>
        Public Overloads Sub GetJobSchedulesAsync(ByVal sak As String, ByVal site As String, ByVal ScheduleDate As Date, ByVal tzStandardName As String)
            Me.GetJobSchedulesAsync(sak, site, ScheduleDate, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' All four values are captured into the array when the call starts, so changing the
        ''' caller's variables afterwards does not change the request already sent.
        ''' </summary>
        Public Overloads Sub GetJobSchedulesAsync(ByVal sak As String, ByVal site As String, ByVal ScheduleDate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.GetJobSchedulesOperationCompleted Is Nothing) Then
                Me.GetJobSchedulesOperationCompleted = AddressOf Me.OnGetJobSchedulesOperationCompleted
            End If
            Me.InvokeAsync("GetJobSchedules", New Object() {sak, site, ScheduleDate, tzStandardName}, Me.GetJobSchedulesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' GetJobSchedulesCompletedEventArgs receives the raw Results array; the typed DataSet is
        ''' taken from it there rather than here.
        ''' </summary>
        Private Sub OnGetJobSchedulesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobSchedulesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobSchedulesCompleted(Me, New GetJobSchedulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetJobRunRate uses the same namespace and wrapped literal binding as its neighbours;
        ''' only the action and the parameter list differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetJobRunRate", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobRunRate(ByVal sak As String, ByVal site As String, ByVal job_number As String, ByVal resource As String) As System.Data.DataSet
            ' Arguments map to element names by position, so swapping job_number and resource in
            ' the array would still compile but would send each value under the other's name.
            Dim results() As Object = Me.Invoke("GetJobRunRate", New Object() {sak, site, job_number, resource})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The convenience overload forwards to the userState version with Nothing, so all
        ''' GetJobRunRate asynchronous traffic goes through one path.
        ''' </summary>
        Public Overloads Sub GetJobRunRateAsync(ByVal sak As String, ByVal site As String, ByVal job_number As String, ByVal resource As String)
            Me.GetJobRunRateAsync(sak, site, job_number, resource, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field for this operation is separate from the other operations' fields, so
        ''' wiring one operation's completion never affects another's.
        ''' </summary>
        Public Overloads Sub GetJobRunRateAsync(ByVal sak As String, ByVal site As String, ByVal job_number As String, ByVal resource As String, ByVal userState As Object)
            If (Me.GetJobRunRateOperationCompleted Is Nothing) Then
                Me.GetJobRunRateOperationCompleted = AddressOf Me.OnGetJobRunRateOperationCompleted
            End If
            ' The call returns as soon as the request is queued; any failure, including a bad
            ' argument type found during serialization, is reported later through the Completed
            ' event's Error.
            Me.InvokeAsync("GetJobRunRate", New Object() {sak, site, job_number, resource}, Me.GetJobRunRateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler reads only the completion arguments and the event field, so it keeps no
        ''' state between calls.
        ''' </summary>
        Private Sub OnGetJobRunRateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobRunRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobRunRateCompleted(Me, New GetJobRunRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LoginAutomatically takes only sak and user; unlike most calls here it has no site
        ''' argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/LoginAutomatically", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginAutomatically(ByVal sak As String, ByVal user As String) As System.Data.DataSet
            ' The two-element array must stay in step with the signature; a missing or extra
            ' element breaks serialization of the request.
            Dim results() As Object = Me.Invoke("LoginAutomatically", New Object() {sak, user})
            ' The returned DataSet is passed back as is; this method does no checks of its own on
            ' rows or tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Nothing as userState means the Completed handler cannot match this reply to a particular
        ''' call.
        ''' </summary>
        Public Overloads Sub LoginAutomaticallyAsync(ByVal sak As String, ByVal user As String)
            Me.LoginAutomaticallyAsync(sak, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached delegate is tested before it is assigned, so repeated logins do not build a
        ''' new delegate each time.
        ''' </summary>
        Public Overloads Sub LoginAutomaticallyAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            If (Me.LoginAutomaticallyOperationCompleted Is Nothing) Then
                Me.LoginAutomaticallyOperationCompleted = AddressOf Me.OnLoginAutomaticallyOperationCompleted
            End If
            Me.InvokeAsync("LoginAutomatically", New Object() {sak, user}, Me.LoginAutomaticallyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Subscribers to LoginAutomaticallyCompleted see Cancelled set when CancelAsync was called
        ''' with the matching userState.
        ''' </summary>
        Private Sub OnLoginAutomaticallyOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginAutomaticallyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginAutomaticallyCompleted(Me, New LoginAutomaticallyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ScheduleJob returns a Boolean, so its response element holds a single true or false
        ''' value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/ScheduleJob", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScheduleJob(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal resource As String, ByVal personnel As String, ByVal sdate As Date, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Nine arguments in signature order; as a worked index, sdate is element 5 and
            ' tzStandardName is element 8, the last.
            Dim results() As Object = Me.Invoke("ScheduleJob", New Object() {sak, site, jobno, resource, personnel, sdate, user, url, tzStandardName})
            ' CType of Nothing to Boolean gives False, so a reply with no value is read the same
            ' as a false result.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The short overload exists so callers need not pass userState explicitly.
        ''' </summary>
        Public Overloads Sub ScheduleJobAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal resource As String, ByVal personnel As String, ByVal sdate As Date, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            Me.ScheduleJobAsync(sak, site, jobno, resource, personnel, sdate, user, url, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The ten-argument overload is the only one that starts the request; the nine-argument
        ''' version always routes here.
        ''' </summary>
        Public Overloads Sub ScheduleJobAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal resource As String, ByVal personnel As String, ByVal sdate As Date, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.ScheduleJobOperationCompleted Is Nothing) Then
                Me.ScheduleJobOperationCompleted = AddressOf Me.OnScheduleJobOperationCompleted
            End If
            ' Personnel and resource are both strings sent next to each other, so their order in
            ' this array must match the signature.
            Me.InvokeAsync("ScheduleJob", New Object() {sak, site, jobno, resource, personnel, sdate, user, url, tzStandardName}, Me.ScheduleJobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' ScheduleJobCompletedEventArgs wraps the Boolean result together with the error and
        ''' cancel state.
        ''' </summary>
        Private Sub OnScheduleJobOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScheduleJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScheduleJobCompleted(Me, New ScheduleJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ScheduleJobStep has the longest list of numeric arguments so far: an Integer rid and two
        ''' Decimal values, hrs and qty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/ScheduleJobStep", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScheduleJobStep(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal resourcecode As String, ByVal personnelcode As String, ByVal stepno As String, ByVal jobno As String, ByVal costcode As String, ByVal hrs As Decimal, ByVal qty As Decimal, ByVal sdate As Date, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Worked positions: rid is element 2, hrs is element 8 and qty is element 9 of the
            ' fourteen. Decimal values are written as XML decimals, so fractional hours are kept.
            Dim results() As Object = Me.Invoke("ScheduleJobStep", New Object() {sak, site, rid, resourcecode, personnelcode, stepno, jobno, costcode, hrs, qty, sdate, user, url, tzStandardName})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The fourteen arguments are passed straight through, with Nothing added as the fifteenth,
        ''' userState.
        ''' </summary>
        Public Overloads Sub ScheduleJobStepAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal resourcecode As String, ByVal personnelcode As String, ByVal stepno As String, ByVal jobno As String, ByVal costcode As String, ByVal hrs As Decimal, ByVal qty As Decimal, ByVal sdate As Date, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            Me.ScheduleJobStepAsync(sak, site, rid, resourcecode, personnelcode, stepno, jobno, costcode, hrs, qty, sdate, user, url, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each asynchronous call builds its own argument array, so concurrent step schedules do
        ''' not share buffers.
        ''' </summary>
        Public Overloads Sub ScheduleJobStepAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal resourcecode As String, ByVal personnelcode As String, ByVal stepno As String, ByVal jobno As String, ByVal costcode As String, ByVal hrs As Decimal, ByVal qty As Decimal, ByVal sdate As Date, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.ScheduleJobStepOperationCompleted Is Nothing) Then
                Me.ScheduleJobStepOperationCompleted = AddressOf Me.OnScheduleJobStepOperationCompleted
            End If
            ' The call name and the array order must both match ScheduleJobStep's signature, for
            ' the same reason as in the blocking form.
            Me.InvokeAsync("ScheduleJobStep", New Object() {sak, site, rid, resourcecode, personnelcode, stepno, jobno, costcode, hrs, qty, sdate, user, url, tzStandardName}, Me.ScheduleJobStepOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' A faulted request still raises ScheduleJobStepCompleted, with Error set and a result
        ''' that subscribers should not read.
        ''' </summary>
        Private Sub OnScheduleJobStepOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScheduleJobStepCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScheduleJobStepCompleted(Me, New ScheduleJobStepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ReleaseScheduleJobStep identifies its target by site and rid, and takes none of the
        ''' resource, hours or quantity fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/ReleaseScheduleJobStep", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReleaseScheduleJobStep(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Six elements in order: rid is element 2 and is serialized as an XML int.
            Dim results() As Object = Me.Invoke("ReleaseScheduleJobStep", New Object() {sak, site, rid, user, url, tzStandardName})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ReleaseScheduleJobStepAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            Me.ReleaseScheduleJobStepAsync(sak, site, rid, user, url, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is cached per operation, in the same way as ScheduleJobStep's
        ''' but in its own field.
        ''' </summary>
        Public Overloads Sub ReleaseScheduleJobStepAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.ReleaseScheduleJobStepOperationCompleted Is Nothing) Then
                Me.ReleaseScheduleJobStepOperationCompleted = AddressOf Me.OnReleaseScheduleJobStepOperationCompleted
            End If
            Me.InvokeAsync("ReleaseScheduleJobStep", New Object() {sak, site, rid, user, url, tzStandardName}, Me.ReleaseScheduleJobStepOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The Boolean result reaches subscribers inside ReleaseScheduleJobStepCompletedEventArgs,
        ''' built from the raw Results.
        ''' </summary>
        Private Sub OnReleaseScheduleJobStepOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReleaseScheduleJobStepCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReleaseScheduleJobStepCompleted(Me, New ReleaseScheduleJobStepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Update_SITE sends twenty-two values in a single request, mixing strings, Booleans and
        ''' two Integers, refresh_rate and rid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/Update_SITE", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_SITE(ByVal sak As String, ByVal site As String, ByVal site_name As String, ByVal site_location As String, ByVal site_address As String, ByVal enabled As Boolean, ByVal boss_site As Boolean, ByVal schedule As Boolean, ByVal user As String, ByVal url As String, ByVal refresh_rate As Integer, ByVal firmmenu As String, ByVal dispatch As Boolean, ByVal fileagent As String, ByVal oliverID As String, ByVal oliverLocID As String, ByVal creative_site As String, ByVal product_no As String, ByVal bus_unit As String, ByVal date_format As String, ByVal timezoneid As String, ByVal rid As Integer) As Boolean
            ' Worked positions in the array: enabled is 5, refresh_rate is 10, dispatch is 12,
            ' timezoneid is 20 and rid is 21. Inserting a parameter in the signature without
            ' adding it to the array at the same position shifts every later value.
            Dim results() As Object = Me.Invoke("Update_SITE", New Object() {sak, site, site_name, site_location, site_address, enabled, boss_site, schedule, user, url, refresh_rate, firmmenu, dispatch, fileagent, oliverID, oliverLocID, creative_site, product_no, bus_unit, date_format, timezoneid, rid})
            ' As with the other Boolean calls, a Nothing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes all twenty-two values through unchanged, adding Nothing as userState.
        ''' </summary>
        Public Overloads Sub Update_SITEAsync(ByVal sak As String, ByVal site As String, ByVal site_name As String, ByVal site_location As String, ByVal site_address As String, ByVal enabled As Boolean, ByVal boss_site As Boolean, ByVal schedule As Boolean, ByVal user As String, ByVal url As String, ByVal refresh_rate As Integer, ByVal firmmenu As String, ByVal dispatch As Boolean, ByVal fileagent As String, ByVal oliverID As String, ByVal oliverLocID As String, ByVal creative_site As String, ByVal product_no As String, ByVal bus_unit As String, ByVal date_format As String, ByVal timezoneid As String, ByVal rid As Integer)
            Me.Update_SITEAsync(sak, site, site_name, site_location, site_address, enabled, boss_site, schedule, user, url, refresh_rate, firmmenu, dispatch, fileagent, oliverID, oliverLocID, creative_site, product_no, bus_unit, date_format, timezoneid, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload alone builds the array and starts the request; keep its element order
        ''' identical to the blocking Update_SITE.
        ''' </summary>
        Public Overloads Sub Update_SITEAsync(ByVal sak As String, ByVal site As String, ByVal site_name As String, ByVal site_location As String, ByVal site_address As String, ByVal enabled As Boolean, ByVal boss_site As Boolean, ByVal schedule As Boolean, ByVal user As String, ByVal url As String, ByVal refresh_rate As Integer, ByVal firmmenu As String, ByVal dispatch As Boolean, ByVal fileagent As String, ByVal oliverID As String, ByVal oliverLocID As String, ByVal creative_site As String, ByVal product_no As String, ByVal bus_unit As String, ByVal date_format As String, ByVal timezoneid As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.Update_SITEOperationCompleted Is Nothing) Then
                Me.Update_SITEOperationCompleted = AddressOf Me.OnUpdate_SITEOperationCompleted
            End If
            ' The array is rebuilt here rather than shared with the blocking method, so both
            ' copies must change together.
            Me.InvokeAsync("Update_SITE", New Object() {sak, site, site_name, site_location, site_address, enabled, boss_site, schedule, user, url, refresh_rate, firmmenu, dispatch, fileagent, oliverID, oliverLocID, creative_site, product_no, bus_unit, date_format, timezoneid, rid}, Me.Update_SITEOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Update_SITECompletedEventArgs carries the Boolean outcome to subscribers.
        ''' </summary>
        Private Sub OnUpdate_SITEOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_SITECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_SITECompleted(Me, New Update_SITECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Clear_WhoseOn returns nothing, so its response body is empty apart from the wrapper
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/Clear_WhoseOn", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Clear_WhoseOn(ByVal sak As String)
            ' The returned array is ignored because the operation has no result; a server fault
            ' still throws here.
            Me.Invoke("Clear_WhoseOn", New Object() {sak})
        End Sub
        
        ''' <summary>
        ''' The single-argument overload sends sak with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Clear_WhoseOnAsync(ByVal sak As String)
            Me.Clear_WhoseOnAsync(sak, Nothing)
        End Sub
        
        ''' <summary>
        ''' Only sak is sent; there is no site or user scoping in the request.
        ''' </summary>
        Public Overloads Sub Clear_WhoseOnAsync(ByVal sak As String, ByVal userState As Object)
            If (Me.Clear_WhoseOnOperationCompleted Is Nothing) Then
                Me.Clear_WhoseOnOperationCompleted = AddressOf Me.OnClear_WhoseOnOperationCompleted
            End If
            Me.InvokeAsync("Clear_WhoseOn", New Object() {sak}, Me.Clear_WhoseOnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With no return value, the handler needs no typed args class.
        ''' </summary>
        Private Sub OnClear_WhoseOnOperationCompleted(ByVal arg As Object)
            If (Not (Me.Clear_WhoseOnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is used because there are no Results to carry,
                ' only the error, the cancel flag and userState.
                RaiseEvent Clear_WhoseOnCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Update_WhoseOn sends session, address, agent and referrer strings, together with an
        ''' action string whose accepted values are decided by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/Update_WhoseOn", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_WhoseOn(ByVal sak As String, ByVal action As String, ByVal SessionID As String, ByVal site As String, ByVal uid As String, ByVal ip As String, ByVal user_agent As String, ByVal refer As String, ByVal url As String) As Boolean
            ' Nine elements: action is element 1 and SessionID element 2, so the array order
            ' matters when both are plain strings.
            Dim results() As Object = Me.Invoke("Update_WhoseOn", New Object() {sak, action, SessionID, site, uid, ip, user_agent, refer, url})
            ' A Nothing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Update_WhoseOnAsync(ByVal sak As String, ByVal action As String, ByVal SessionID As String, ByVal site As String, ByVal uid As String, ByVal ip As String, ByVal user_agent As String, ByVal refer As String, ByVal url As String)
            Me.Update_WhoseOnAsync(sak, action, SessionID, site, uid, ip, user_agent, refer, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is shared by every asynchronous Update_WhoseOn call made on this
        ''' proxy instance.
        ''' </summary>
        Public Overloads Sub Update_WhoseOnAsync(ByVal sak As String, ByVal action As String, ByVal SessionID As String, ByVal site As String, ByVal uid As String, ByVal ip As String, ByVal user_agent As String, ByVal refer As String, ByVal url As String, ByVal userState As Object)
            If (Me.Update_WhoseOnOperationCompleted Is Nothing) Then
                Me.Update_WhoseOnOperationCompleted = AddressOf Me.OnUpdate_WhoseOnOperationCompleted
            End If
            ' Because the values are captured now, per-request data such as ip and user_agent
            ' reflect the moment of the call, not the moment it completes.
            Me.InvokeAsync("Update_WhoseOn", New Object() {sak, action, SessionID, site, uid, ip, user_agent, refer, url}, Me.Update_WhoseOnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Update_WhoseOnCompletedEventArgs exposes the Boolean result from Results.
        ''' </summary>
        Private Sub OnUpdate_WhoseOnOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_WhoseOnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_WhoseOnCompleted(Me, New Update_WhoseOnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddDistributionContact takes qty as an Integer, unlike the Decimal qty of
        ''' ScheduleJobStep, so fractional quantities cannot be sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/AddDistributionContact", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDistributionContact(ByVal sak As String, ByVal site As String, ByVal jobNo As String, ByVal contact As String, ByVal coName As String, ByVal address As String, ByVal qty As Integer, ByVal manifest As String) As Boolean
            ' Eight elements: qty is element 6 and manifest element 7, the last.
            Dim results() As Object = Me.Invoke("AddDistributionContact", New Object() {sak, site, jobNo, contact, coName, address, qty, manifest})
            ' A Nothing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub AddDistributionContactAsync(ByVal sak As String, ByVal site As String, ByVal jobNo As String, ByVal contact As String, ByVal coName As String, ByVal address As String, ByVal qty As Integer, ByVal manifest As String)
            Me.AddDistributionContactAsync(sak, site, jobNo, contact, coName, address, qty, manifest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the lazy delegate setup used by every operation here.
        ''' </summary>
        Public Overloads Sub AddDistributionContactAsync(ByVal sak As String, ByVal site As String, ByVal jobNo As String, ByVal contact As String, ByVal coName As String, ByVal address As String, ByVal qty As Integer, ByVal manifest As String, ByVal userState As Object)
            If (Me.AddDistributionContactOperationCompleted Is Nothing) Then
                Me.AddDistributionContactOperationCompleted = AddressOf Me.OnAddDistributionContactOperationCompleted
            End If
            Me.InvokeAsync("AddDistributionContact", New Object() {sak, site, jobNo, contact, coName, address, qty, manifest}, Me.AddDistributionContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Subscribers receive the Boolean outcome in AddDistributionContactCompletedEventArgs.
        ''' </summary>
        Private Sub OnAddDistributionContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddDistributionContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddDistributionContactCompleted(Me, New AddDistributionContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddRecordGetID returns an Integer, and its database argument is a Databases enum rather
        ''' than a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/AddRecordGetID", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddRecordGetID(ByVal sak As String, ByVal database As Databases, ByVal StrInsert As String, ByVal tablename As String) As Integer
            ' XmlSerializer writes the enum argument as the text of its member name, so the server
            ' must recognise the same member names.
            Dim results() As Object = Me.Invoke("AddRecordGetID", New Object() {sak, database, StrInsert, tablename})
            ' CType of Nothing to Integer gives 0, so a reply without a value reads as zero.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub AddRecordGetIDAsync(ByVal sak As String, ByVal database As Databases, ByVal StrInsert As String, ByVal tablename As String)
            Me.AddRecordGetIDAsync(sak, database, StrInsert, tablename, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate wired here is OnAddRecordGetIDOperationCompleted, which follows the same
        ''' raise-if-subscribed path as the other operations.
        ''' </summary>
        Public Overloads Sub AddRecordGetIDAsync(ByVal sak As String, ByVal database As Databases, ByVal StrInsert As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.AddRecordGetIDOperationCompleted Is Nothing) Then
                Me.AddRecordGetIDOperationCompleted = AddressOf Me.OnAddRecordGetIDOperationCompleted
            End If
            ' Four elements in signature order: sak, the enum, StrInsert, then tablename. The call
            ' returns at once, and the Integer result comes back through the Completed event.
            Me.InvokeAsync("AddRecordGetID", New Object() {sak, database, StrInsert, tablename}, Me.AddRecordGetIDOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
