' Exposes a set of remote SOAP operations as ordinary .NET calls on a client protocol object; the
' operations cover shifts, personnel offline times, table lists and record inserts. Each operation
' follows one pattern. A blocking function packs its arguments into an object array, passes them
' to Invoke, and casts the first returned element to the declared type. Two Async overloads both
' lead into one that binds a completion callback on first use and calls InvokeAsync. A private
' handler then turns the library's generic completion data into an event for that operation. The
' callback fields and events live on the instance, are set on first asynchronous use and are
' reused afterwards.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion handler for the AddRecordGetID operation, passed to InvokeAsync as the
        ''' callback; it repackages the library's generic completion data as that operation's own
        ''' event arguments.
        ''' </summary>
        Private Sub OnAddRecordGetIDOperationCompleted(ByVal arg As Object)
            ' VB's implicit event backing field stays Nothing while no handler is attached, so
            ' this test skips building event arguments that nobody would receive.
            If (Not (Me.AddRecordGetIDCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its completion data over as a plain Object, so it must be cast
                ' back before Results, Error, Cancelled and UserState can be read; with Option
                ' Strict Off a wrong type only fails here, at run time.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as they are, so a failed or cancelled call
                ' still raises the event, and subscribers must check them before touching the
                ' result; UserState lets the caller match the event to the call that started it.
                RaiseEvent AddRecordGetIDCompleted(Me, New AddRecordGetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/addRecordGetRGUID", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function addRecordGetRGUID(ByVal sak As String, ByVal database As Databases, ByVal StrInsert As String, ByVal tbl As String, ByVal guidfld As String) As String
            ' Invoke blocks until the SOAP response arrives and throws if the request or the
            ' server fails. The name string must equal this method's own name so the library can
            ' find the attribute carrying the SOAP action and namespaces. The array must follow
            ' parameter order, because values are serialized by position (sak at index 0, guidfld
            ' at index 4).
            Dim results() As Object = Me.Invoke("addRecordGetRGUID", New Object() {sak, database, StrInsert, tbl, guidfld})
            ' In the wrapped response style the returned object array holds the return value at
            ' element 0; CType converts it to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addRecordGetRGUIDAsync(ByVal sak As String, ByVal database As Databases, ByVal StrInsert As String, ByVal tbl As String, ByVal guidfld As String)
            ' Forwards with a Nothing userState, so completion events from overlapping calls made
            ' through this overload cannot be told apart by UserState.
            Me.addRecordGetRGUIDAsync(sak, database, StrInsert, tbl, guidfld, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addRecordGetRGUIDAsync(ByVal sak As String, ByVal database As Databases, ByVal StrInsert As String, ByVal tbl As String, ByVal guidfld As String, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous call and stored on
            ' the instance; later calls reuse the same delegate.
            If (Me.addRecordGetRGUIDOperationCompleted Is Nothing) Then
                Me.addRecordGetRGUIDOperationCompleted = AddressOf Me.OnaddRecordGetRGUIDOperationCompleted
            End If
            ' InvokeAsync returns at once; the response later reaches the stored callback, which
            ' raises addRecordGetRGUIDCompleted and hands userState back unchanged.
            Me.InvokeAsync("addRecordGetRGUID", New Object() {sak, database, StrInsert, tbl, guidfld}, Me.addRecordGetRGUIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddRecordGetRGUIDOperationCompleted(ByVal arg As Object)
            ' Same repackaging as the AddRecordGetID handler; the event and argument class keep
            ' the operation's lower-case leading letter, so subscribers must use that exact
            ' spelling.
            If (Not (Me.addRecordGetRGUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addRecordGetRGUIDCompleted(Me, New addRecordGetRGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetTables", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTables(ByVal sak As String, ByVal database As Databases) As System.Data.DataSet
            ' The Databases argument is an enum, which the XML serializer writes as its member
            ' name rather than its numeric value.
            Dim results() As Object = Me.Invoke("GetTables", New Object() {sak, database})
            ' CType does not copy the DataSet the serializer built; if element 0 is Nothing, this
            ' returns Nothing, so callers should check before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTablesAsync(ByVal sak As String, ByVal database As Databases)
            ' Shorthand for the overload below with no userState.
            Me.GetTablesAsync(sak, database, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTablesAsync(ByVal sak As String, ByVal database As Databases, ByVal userState As Object)
            ' The first asynchronous GetTables call on an instance fills
            ' GetTablesOperationCompleted; every later call reuses it.
            If (Me.GetTablesOperationCompleted Is Nothing) Then
                Me.GetTablesOperationCompleted = AddressOf Me.OnGetTablesOperationCompleted
            End If
            ' Uses the same operation name and argument order as the blocking GetTables, so both
            ' paths send identical SOAP requests.
            Me.InvokeAsync("GetTables", New Object() {sak, database}, Me.GetTablesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTablesOperationCompleted(ByVal arg As Object)
            ' Passes the whole Results array rather than element 0, so how the DataSet is exposed
            ' to subscribers depends on GetTablesCompletedEventArgs.
            If (Not (Me.GetTablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTablesCompleted(Me, New GetTablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetFileAgent", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFileAgent(ByVal sak As String, ByVal site As String) As String
            ' Both arguments are plain strings sent as they are; no trimming or validation of site
            ' happens on this side.
            Dim results() As Object = Me.Invoke("GetFileAgent", New Object() {sak, site})
            ' The returned string is passed back without further processing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFileAgentAsync(ByVal sak As String, ByVal site As String)
            ' Forwards with userState Nothing, just as the other short overloads do.
            Me.GetFileAgentAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFileAgentAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Lazy binding keeps one delegate per instance for GetFileAgent callbacks.
            If (Me.GetFileAgentOperationCompleted Is Nothing) Then
                Me.GetFileAgentOperationCompleted = AddressOf Me.OnGetFileAgentOperationCompleted
            End If
            ' The argument array here must stay in the same order as in the blocking GetFileAgent,
            ' or the two paths would send different requests.
            Me.InvokeAsync("GetFileAgent", New Object() {sak, site}, Me.GetFileAgentOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFileAgentOperationCompleted(ByVal arg As Object)
            ' Raises GetFileAgentCompleted only when a subscriber exists, after converting the
            ' completion data as the other handlers do.
            If (Not (Me.GetFileAgentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFileAgentCompleted(Me, New GetFileAgentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetSiteShifts", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteShifts(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Sends three values in order: sak, site and tzStandardName. The time zone name
            ' travels as a plain string and is not checked against the local machine's zones.
            Dim results() As Object = Me.Invoke("GetSiteShifts", New Object() {sak, site, tzStandardName})
            ' Element 0 is the deserialized DataSet; a Nothing element gives back Nothing rather
            ' than an empty set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteShiftsAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String)
            ' Calls the four-argument overload with no userState.
            Me.GetSiteShiftsAsync(sak, site, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteShiftsAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The first asynchronous GetSiteShifts call stores the callback; later ones reuse it.
            If (Me.GetSiteShiftsOperationCompleted Is Nothing) Then
                Me.GetSiteShiftsOperationCompleted = AddressOf Me.OnGetSiteShiftsOperationCompleted
            End If
            ' Returns before the server answers; results come only through GetSiteShiftsCompleted.
            Me.InvokeAsync("GetSiteShifts", New Object() {sak, site, tzStandardName}, Me.GetSiteShiftsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteShiftsOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached to GetSiteShiftsCompleted.
            If (Not (Me.GetSiteShiftsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteShiftsCompleted(Me, New GetSiteShiftsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetShiftByID", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShiftByID(ByVal sak As String, ByVal rid As Integer, ByVal tzStandardName As String) As System.Data.DataSet
            ' rid is an Integer and sits at index 1, between sak and tzStandardName; reordering
            ' these parameters would break the positional match with the request.
            Dim results() As Object = Me.Invoke("GetShiftByID", New Object() {sak, rid, tzStandardName})
            ' Same cast as in the other DataSet operations; Nothing passes through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetShiftByIDAsync(ByVal sak As String, ByVal rid As Integer, ByVal tzStandardName As String)
            ' Shorthand overload with no userState.
            Me.GetShiftByIDAsync(sak, rid, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShiftByIDAsync(ByVal sak As String, ByVal rid As Integer, ByVal tzStandardName As String, ByVal userState As Object)
            ' Binds OnGetShiftByIDOperationCompleted once per instance.
            If (Me.GetShiftByIDOperationCompleted Is Nothing) Then
                Me.GetShiftByIDOperationCompleted = AddressOf Me.OnGetShiftByIDOperationCompleted
            End If
            ' Same three values in the same order as the blocking call.
            Me.InvokeAsync("GetShiftByID", New Object() {sak, rid, tzStandardName}, Me.GetShiftByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShiftByIDOperationCompleted(ByVal arg As Object)
            ' Converts the completion data and raises GetShiftByIDCompleted when someone listens.
            If (Not (Me.GetShiftByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetShiftByIDCompleted(Me, New GetShiftByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/Update_Shift", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Shift(ByVal sak As String, ByVal site As String, ByVal shift_no As String, ByVal shift_name As String, ByVal shift_start As Date, ByVal shift_end As Date, ByVal dw_sun As Boolean, ByVal dw_mon As Boolean, ByVal dw_tue As Boolean, ByVal dw_wed As Boolean, ByVal dw_thu As Boolean, ByVal dw_fri As Boolean, ByVal dw_sat As Boolean, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal tzStandardName As String) As Boolean
            ' Eighteen values go out by position: shift_start and shift_end at 4 and 5, the day
            ' flags dw_sun through dw_sat at 6 to 12, active at 13, user at 14, url at 15, rid at
            ' 16 and tzStandardName at 17. Swapping two of the Boolean flags still compiles but
            ' sends the wrong days.
            Dim results() As Object = Me.Invoke("Update_Shift", New Object() {sak, site, shift_no, shift_name, shift_start, shift_end, dw_sun, dw_mon, dw_tue, dw_wed, dw_thu, dw_fri, dw_sat, active, user, url, rid, tzStandardName})
            ' Option Strict Off lets CType convert the Object result at run time; a Nothing
            ' element would become False, which looks the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_ShiftAsync(ByVal sak As String, ByVal site As String, ByVal shift_no As String, ByVal shift_name As String, ByVal shift_start As Date, ByVal shift_end As Date, ByVal dw_sun As Boolean, ByVal dw_mon As Boolean, ByVal dw_tue As Boolean, ByVal dw_wed As Boolean, ByVal dw_thu As Boolean, ByVal dw_fri As Boolean, ByVal dw_sat As Boolean, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal tzStandardName As String)
            ' Forwards all eighteen values plus Nothing as userState; any change to the parameter
            ' list must be made in every Update_Shift overload and array.
            Me.Update_ShiftAsync(sak, site, shift_no, shift_name, shift_start, shift_end, dw_sun, dw_mon, dw_tue, dw_wed, dw_thu, dw_fri, dw_sat, active, user, url, rid, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_ShiftAsync(ByVal sak As String, ByVal site As String, ByVal shift_no As String, ByVal shift_name As String, ByVal shift_start As Date, ByVal shift_end As Date, ByVal dw_sun As Boolean, ByVal dw_mon As Boolean, ByVal dw_tue As Boolean, ByVal dw_wed As Boolean, ByVal dw_thu As Boolean, ByVal dw_fri As Boolean, ByVal dw_sat As Boolean, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal tzStandardName As String, ByVal userState As Object)
            ' The first asynchronous Update_Shift call creates and stores the callback delegate.
            If (Me.Update_ShiftOperationCompleted Is Nothing) Then
                Me.Update_ShiftOperationCompleted = AddressOf Me.OnUpdate_ShiftOperationCompleted
            End If
            ' This array must match the one in the blocking Update_Shift element for element,
            ' including the day-flag order Sunday to Saturday.
            Me.InvokeAsync("Update_Shift", New Object() {sak, site, shift_no, shift_name, shift_start, shift_end, dw_sun, dw_mon, dw_tue, dw_wed, dw_thu, dw_fri, dw_sat, active, user, url, rid, tzStandardName}, Me.Update_ShiftOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_ShiftOperationCompleted(ByVal arg As Object)
            ' Raises Update_ShiftCompleted only when a handler is attached; the Boolean result
            ' sits inside the forwarded Results array.
            If (Not (Me.Update_ShiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_ShiftCompleted(Me, New Update_ShiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/Personnel_PTOAdd", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Personnel_PTOAdd(ByVal sak As String, ByVal PERSONNELGUID As String, ByVal startDate As Date, ByVal endDate As Date, ByVal tzStandardName As String) As Boolean
            ' The two Date values are written as XML dateTime; their Kind decides whether an
            ' offset is written, while tzStandardName is sent separately as a string.
            Dim results() As Object = Me.Invoke("Personnel_PTOAdd", New Object() {sak, PERSONNELGUID, startDate, endDate, tzStandardName})
            ' A Nothing element would convert to False, so a missing result cannot be told apart
            ' from a false one.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Personnel_PTOAddAsync(ByVal sak As String, ByVal PERSONNELGUID As String, ByVal startDate As Date, ByVal endDate As Date, ByVal tzStandardName As String)
            ' Shorthand overload with no userState.
            Me.Personnel_PTOAddAsync(sak, PERSONNELGUID, startDate, endDate, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Personnel_PTOAddAsync(ByVal sak As String, ByVal PERSONNELGUID As String, ByVal startDate As Date, ByVal endDate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Binds the callback once per instance.
            If (Me.Personnel_PTOAddOperationCompleted Is Nothing) Then
                Me.Personnel_PTOAddOperationCompleted = AddressOf Me.OnPersonnel_PTOAddOperationCompleted
            End If
            ' The same five values in the same order as the blocking Personnel_PTOAdd.
            Me.InvokeAsync("Personnel_PTOAdd", New Object() {sak, PERSONNELGUID, startDate, endDate, tzStandardName}, Me.Personnel_PTOAddOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonnel_PTOAddOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when Personnel_PTOAddCompleted has no subscribers.
            If (Not (Me.Personnel_PTOAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Personnel_PTOAddCompleted(Me, New Personnel_PTOAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/Personnel_PTOremove", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Personnel_PTOremove(ByVal sak As String, ByVal PTOGUID As String) As Boolean
            ' The operation name uses a lower-case "remove" while the add operation is
            ' "Personnel_PTOAdd"; the string must match this method's name exactly, including
            ' case, or Invoke cannot find the method's metadata.
            Dim results() As Object = Me.Invoke("Personnel_PTOremove", New Object() {sak, PTOGUID})
            ' Boolean result converted with CType; Nothing would become False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Personnel_PTOremoveAsync(ByVal sak As String, ByVal PTOGUID As String)
            ' Forwards with no userState.
            Me.Personnel_PTOremoveAsync(sak, PTOGUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Personnel_PTOremoveAsync(ByVal sak As String, ByVal PTOGUID As String, ByVal userState As Object)
            ' The delegate is created once and shared by every later asynchronous call on this
            ' instance.
            If (Me.Personnel_PTOremoveOperationCompleted Is Nothing) Then
                Me.Personnel_PTOremoveOperationCompleted = AddressOf Me.OnPersonnel_PTOremoveOperationCompleted
            End If
            ' Returns immediately; success or failure arrives only through
            ' Personnel_PTOremoveCompleted.
            Me.InvokeAsync("Personnel_PTOremove", New Object() {sak, PTOGUID}, Me.Personnel_PTOremoveOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonnel_PTOremoveOperationCompleted(ByVal arg As Object)
            ' Handles completion for Personnel_PTOremove the same way the other handlers do.
            If (Not (Me.Personnel_PTOremoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Personnel_PTOremoveCompleted(Me, New Personnel_PTOremoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/Personnel_Offline_Times", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Personnel_Offline_Times(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Six values by position, with payroll_id at index 2 and the start and end times at 3
            ' and 4; no check on this side that startTime comes before endTime.
            Dim results() As Object = Me.Invoke("Personnel_Offline_Times", New Object() {sak, site, payroll_id, startTime, endTime, tzStandardName})
            ' The DataSet is returned as deserialized; Nothing passes through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Personnel_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String)
            ' Shorthand overload with no userState.
            Me.Personnel_Offline_TimesAsync(sak, site, payroll_id, startTime, endTime, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Personnel_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Binds OnPersonnel_Offline_TimesOperationCompleted on first use.
            If (Me.Personnel_Offline_TimesOperationCompleted Is Nothing) Then
                Me.Personnel_Offline_TimesOperationCompleted = AddressOf Me.OnPersonnel_Offline_TimesOperationCompleted
            End If
            ' Uses the same six values and order as the blocking call.
            Me.InvokeAsync("Personnel_Offline_Times", New Object() {sak, site, payroll_id, startTime, endTime, tzStandardName}, Me.Personnel_Offline_TimesOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonnel_Offline_TimesOperationCompleted(ByVal arg As Object)
            ' Raises Personnel_Offline_TimesCompleted only when a handler exists.
            If (Not (Me.Personnel_Offline_TimesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Personnel_Offline_TimesCompleted(Me, New Personnel_Offline_TimesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/Personnel_Shift", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Personnel_Shift(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal shiftdate As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' A single shiftdate is sent instead of a time range; as elsewhere, its Kind affects
            ' how it is written as XML dateTime.
            Dim results() As Object = Me.Invoke("Personnel_Shift", New Object() {sak, site, payroll_id, shiftdate, tzStandardName})
            ' Cast of element 0 to DataSet, with Nothing passed through.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Personnel_ShiftAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal shiftdate As Date, ByVal tzStandardName As String)
            ' Forwards with userState Nothing.
            Me.Personnel_ShiftAsync(sak, site, payroll_id, shiftdate, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Personnel_ShiftAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal shiftdate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Stores the callback delegate once per instance.
            If (Me.Personnel_ShiftOperationCompleted Is Nothing) Then
                Me.Personnel_ShiftOperationCompleted = AddressOf Me.OnPersonnel_ShiftOperationCompleted
            End If
            ' Keeps the argument order of the blocking Personnel_Shift.
            Me.InvokeAsync("Personnel_Shift", New Object() {sak, site, payroll_id, shiftdate, tzStandardName}, Me.Personnel_ShiftOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonnel_ShiftOperationCompleted(ByVal arg As Object)
            ' Converts the completion data and raises Personnel_ShiftCompleted when subscribed.
            If (Not (Me.Personnel_ShiftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Personnel_ShiftCompleted(Me, New Personnel_ShiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/Personnel_Site_Offline_Times", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Personnel_Site_Offline_Times(ByVal sak As String, ByVal site As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Like Personnel_Offline_Times but without payroll_id, so there are five values and
            ' startTime moves to index 2.
            Dim results() As Object = Me.Invoke("Personnel_Site_Offline_Times", New Object() {sak, site, startTime, endTime, tzStandardName})
            ' Same DataSet cast; callers must handle a Nothing result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Personnel_Site_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String)
            ' Shorthand overload with no userState.
            Me.Personnel_Site_Offline_TimesAsync(sak, site, startTime, endTime, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Personnel_Site_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Creates the callback delegate only if it is still unset.
            If (Me.Personnel_Site_Offline_TimesOperationCompleted Is Nothing) Then
                Me.Personnel_Site_Offline_TimesOperationCompleted = AddressOf Me.OnPersonnel_Site_Offline_TimesOperationCompleted
            End If
            ' Sends the same five values, in the same order, as the blocking call.
            Me.InvokeAsync("Personnel_Site_Offline_Times", New Object() {sak, site, startTime, endTime, tzStandardName}, Me.Personnel_Site_Offline_TimesOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonnel_Site_Offline_TimesOperationCompleted(ByVal arg As Object)
            ' Raises Personnel_Site_Offline_TimesCompleted only when a handler is attached.
            If (Not (Me.Personnel_Site_Offline_TimesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Personnel_Site_Offline_TimesCompleted(Me, New Personnel_Site_Offline_TimesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/AdjustToClientTimeZone", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdjustToClientTimeZone(ByVal sak As String, ByVal target_date As Date, ByVal tzStandardName As String) As Date
            ' target_date goes out as XML dateTime, so its Kind decides whether an offset is
            ' written, which can shift the instant the server receives.
            Dim results() As Object = Me.Invoke("AdjustToClientTimeZone", New Object() {sak, target_date, tzStandardName})
            ' CType converts element 0 to Date; a Nothing element would yield Date's default value
            ' rather than an exception.
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AdjustToClientTimeZoneAsync(ByVal sak As String, ByVal target_date As Date, ByVal tzStandardName As String)
            ' Forwards with no userState.
            Me.AdjustToClientTimeZoneAsync(sak, target_date, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AdjustToClientTimeZoneAsync(ByVal sak As String, ByVal target_date As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Binds OnAdjustToClientTimeZoneOperationCompleted the first time this asynchronous
            ' call is used.
            If (Me.AdjustToClientTimeZoneOperationCompleted Is Nothing) Then
                Me.AdjustToClientTimeZoneOperationCompleted = AddressOf Me.OnAdjustToClientTimeZoneOperationCompleted
            End If
            ' Returns at once; the adjusted Date reaches callers only through the completion
            ' handler stored in AdjustToClientTimeZoneOperationCompleted.
            Me.InvokeAsync("AdjustToClientTimeZone", New Object() {sak, target_date, tzStandardName}, Me.AdjustToClientTimeZoneOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
