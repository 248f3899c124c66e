' Provides client-side SOAP calls to a remote web service that updates or deletes cost codes, menu
' items, equipment, personnel and customers, sets passwords and updates user profiles, each
' returning a Boolean taken from the server's reply. Each operation has three entry points: a
' blocking function that calls Invoke and returns at once with the result, a short Async overload
' that forwards with a Nothing userState, and a full Async overload that calls InvokeAsync. The
' full overload creates a callback delegate on first use and caches it in a per-operation field.
' When the exchange ends, the base class calls the matching private On...OperationCompleted
' handler. That handler wraps the outcome in an operation-specific event-args object and raises
' the matching Completed event. Callers must attach to that event before the asynchronous call
' finishes, or the outcome is silently dropped.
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
        ''' Completion handler for the Update_CostCodes asynchronous call. The base class invokes it
        ''' through the Update_CostCodesOperationCompleted delegate once the exchange ends, passing
        ''' the InvokeCompletedEventArgs typed as Object.
        ''' </summary>
        Private Sub OnUpdate_CostCodesOperationCompleted(ByVal arg As Object)
            ' Update_CostCodesCompletedEvent is the hidden backing field Visual Basic creates for
            ' the Update_CostCodesCompleted event. It is Nothing while no handler is attached, and
            ' in that case no args object is built and the reply is discarded.
            If (Not (Me.Update_CostCodesCompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs. CType would
                ' throw InvalidCastException if anything else were passed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are carried over unchanged. Handlers can
                ' then check Error and Cancelled before reading the result, and can use UserState
                ' to match this completion to the call that started it.
                RaiseEvent Update_CostCodesCompleted(Me, New Update_CostCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With literal use and the wrapped style, the request body is one element named after the
        ''' operation, holding a child element per parameter named exactly as the Visual Basic
        ''' parameter. Renaming sak, cost_code or any other parameter therefore changes the XML the
        ''' server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_CostCodes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_CostCodes(ByVal sak As String, ByVal site As String, ByVal cost_code As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Invoke looks this method up by the name string, serializes the six values in array
            ' order against the signature, and blocks until the reply arrives. The string and the
            ' array order must both match the declaration. A SOAP fault is thrown here as
            ' SoapException, and transport failures as WebException.
            Dim results() As Object = Me.Invoke("Delete_CostCodes", New Object() {sak, site, cost_code, user, url, rid})
            ' results(0) is the deserialized return value. Any ByRef or out parameters would
            ' follow it in the array, but this operation declares none.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers of Delete_CostCodesCompleted cannot tell
        ''' overlapping calls made through this overload apart by UserState.
        ''' </summary>
        Public Overloads Sub Delete_CostCodesAsync(ByVal sak As String, ByVal site As String, ByVal cost_code As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Delete_CostCodesAsync(sak, site, cost_code, user, url, rid, Nothing)
        End Sub
        
        Public Overloads Sub Delete_CostCodesAsync(ByVal sak As String, ByVal site As String, ByVal cost_code As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous Delete_CostCodes call and
            ' reused afterwards, avoiding a new SendOrPostCallback for every request.
            If (Me.Delete_CostCodesOperationCompleted Is Nothing) Then
                Me.Delete_CostCodesOperationCompleted = AddressOf Me.OnDelete_CostCodesOperationCompleted
            End If
            ' Returns without waiting. The reply, error or cancellation comes back later through
            ' the cached callback, which is posted to the synchronization context current at this
            ' point, so in a UI application the Completed event fires on the starting thread. The
            ' same userState value is what CancelAsync takes to cancel this call.
            Me.InvokeAsync("Delete_CostCodes", New Object() {sak, site, cost_code, user, url, rid}, Me.Delete_CostCodesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Delete_CostCodes asynchronous call, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnDelete_CostCodesOperationCompleted(ByVal arg As Object)
            ' Skips building the args when no handler is attached to Delete_CostCodesCompleted.
            If (Not (Me.Delete_CostCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call still raises the event. The exception travels in Error instead of
                ' being thrown on this thread, so handlers must check it before trusting the
                ' Boolean result.
                RaiseEvent Delete_CostCodesCompleted(Me, New Delete_CostCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SetPassword uses the same wrapped literal binding, so the element names uid, pwd and
        ''' RequireReset are fixed by these parameter names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/SetPassword", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetPassword(ByVal sak As String, ByVal site As String, ByVal uid As String, ByVal pwd As String, ByVal RequireReset As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Eight values, with RequireReset serialized as an XML boolean. Invoke matches values
            ' to the signature by position, so inserting a parameter means updating this array in
            ' the same place.
            Dim results() As Object = Me.Invoke("SetPassword", New Object() {sak, site, uid, pwd, RequireReset, user, url, rid})
            ' A SOAP fault throws before this line, so a False here is the server's own answer,
            ' not a transport error.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short form of SetPasswordAsync with no caller token in the completion args.
        ''' </summary>
        Public Overloads Sub SetPasswordAsync(ByVal sak As String, ByVal site As String, ByVal uid As String, ByVal pwd As String, ByVal RequireReset As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.SetPasswordAsync(sak, site, uid, pwd, RequireReset, user, url, rid, Nothing)
        End Sub
        
        Public Overloads Sub SetPasswordAsync(ByVal sak As String, ByVal site As String, ByVal uid As String, ByVal pwd As String, ByVal RequireReset As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Caches the SetPassword completion delegate on first use so later asynchronous calls
            ' share it.
            If (Me.SetPasswordOperationCompleted Is Nothing) Then
                Me.SetPasswordOperationCompleted = AddressOf Me.OnSetPasswordOperationCompleted
            End If
            ' The same eight values as the blocking call, in the same order. The outcome arrives
            ' through SetPasswordCompleted rather than as a return value.
            Me.InvokeAsync("SetPassword", New Object() {sak, site, uid, pwd, RequireReset, user, url, rid}, Me.SetPasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's generic completion data into SetPasswordCompletedEventArgs for
        ''' subscribers.
        ''' </summary>
        Private Sub OnSetPasswordOperationCompleted(ByVal arg As Object)
            ' No subscriber means nothing is built and the outcome is dropped.
            If (Not (Me.SetPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the token passed to SetPasswordAsync, or Nothing when the short
                ' overload was used.
                RaiseEvent SetPasswordCompleted(Me, New SetPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' UpdateUserProfile sends twenty-one values. Each becomes a child element named after its
        ''' parameter, including mixed-case names such as FirstName and Phone_Ext, so their spelling
        ''' must match what the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateUserProfile", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateUserProfile(ByVal sak As String, ByVal site As String, ByVal FirstName As String, ByVal LastName As String, ByVal Email As String, ByVal Firm As String, ByVal Address01 As String, ByVal Address02 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Phone As String, ByVal Phone_Ext As String, ByVal Title As String, ByVal Department As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal autolog As Boolean, ByVal sid As String, ByVal timezoneid As String) As Boolean
            ' Array positions must track the signature. For example, index 17 is rid (Integer),
            ' and autolog, sid and timezoneid occupy indexes 18 to 20. Moving rid in the signature
            ' without moving it here would put the wrong value under each element.
            Dim results() As Object = Me.Invoke("UpdateUserProfile", New Object() {sak, site, FirstName, LastName, Email, Firm, Address01, Address02, City, State, Zip, Phone, Phone_Ext, Title, Department, user, url, rid, autolog, sid, timezoneid})
            ' The Boolean reply is the only value returned, so results holds exactly one element
            ' here.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Delegates with userState Nothing and the same twenty-one values.
        ''' </summary>
        Public Overloads Sub UpdateUserProfileAsync(ByVal sak As String, ByVal site As String, ByVal FirstName As String, ByVal LastName As String, ByVal Email As String, ByVal Firm As String, ByVal Address01 As String, ByVal Address02 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Phone As String, ByVal Phone_Ext As String, ByVal Title As String, ByVal Department As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal autolog As Boolean, ByVal sid As String, ByVal timezoneid As String)
            Me.UpdateUserProfileAsync(sak, site, FirstName, LastName, Email, Firm, Address01, Address02, City, State, Zip, Phone, Phone_Ext, Title, Department, user, url, rid, autolog, sid, timezoneid, Nothing)
        End Sub
        
        Public Overloads Sub UpdateUserProfileAsync(ByVal sak As String, ByVal site As String, ByVal FirstName As String, ByVal LastName As String, ByVal Email As String, ByVal Firm As String, ByVal Address01 As String, ByVal Address02 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Phone As String, ByVal Phone_Ext As String, ByVal Title As String, ByVal Department As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal autolog As Boolean, ByVal sid As String, ByVal timezoneid As String, ByVal userState As Object)
            ' The first asynchronous profile update creates the cached callback, and every later
            ' one reuses it.
            If (Me.UpdateUserProfileOperationCompleted Is Nothing) Then
                Me.UpdateUserProfileOperationCompleted = AddressOf Me.OnUpdateUserProfileOperationCompleted
            End If
            ' Queues the same request as the blocking call. Completion is reported through
            ' UpdateUserProfileCompleted on the captured synchronization context.
            Me.InvokeAsync("UpdateUserProfile", New Object() {sak, site, FirstName, LastName, Email, Firm, Address01, Address02, City, State, Zip, Phone, Phone_Ext, Title, Department, user, url, rid, autolog, sid, timezoneid}, Me.UpdateUserProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for UpdateUserProfileAsync, invoked by the base class through the cached
        ''' delegate.
        ''' </summary>
        Private Sub OnUpdateUserProfileOperationCompleted(ByVal arg As Object)
            ' Avoids creating event args when nobody listens to UpdateUserProfileCompleted.
            If (Not (Me.UpdateUserProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set instead of an exception being thrown, so subscribers see failures
                ' only by inspecting it.
                RaiseEvent UpdateUserProfileCompleted(Me, New UpdateUserProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Update_MenuItems takes usr rather than user and carries no rid. Because element names
        ''' come from parameter names, the request contains a usr element, and renaming it to user
        ''' would change the XML sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_MenuItems", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_MenuItems(ByVal sak As String, ByVal site As String, ByVal category As String, ByVal menu As String, ByVal title As String, ByVal tooltip As String, ByVal url As String, ByVal width As Integer, ByVal height As Integer, ByVal popup As Boolean, ByVal usr As String, ByVal app As String, ByVal rguid As String, ByVal subcategory As String) As Boolean
            ' Fourteen values. width and height go out as XML int and popup as XML boolean, while
            ' every other value is a string element.
            Dim results() As Object = Me.Invoke("Update_MenuItems", New Object() {sak, site, category, menu, title, tooltip, url, width, height, popup, usr, app, rguid, subcategory})
            ' The server's Boolean answer is read from the first and only slot of results.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing, leaving UserState empty in Update_MenuItemsCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub Update_MenuItemsAsync(ByVal sak As String, ByVal site As String, ByVal category As String, ByVal menu As String, ByVal title As String, ByVal tooltip As String, ByVal url As String, ByVal width As Integer, ByVal height As Integer, ByVal popup As Boolean, ByVal usr As String, ByVal app As String, ByVal rguid As String, ByVal subcategory As String)
            Me.Update_MenuItemsAsync(sak, site, category, menu, title, tooltip, url, width, height, popup, usr, app, rguid, subcategory, Nothing)
        End Sub
        
        Public Overloads Sub Update_MenuItemsAsync(ByVal sak As String, ByVal site As String, ByVal category As String, ByVal menu As String, ByVal title As String, ByVal tooltip As String, ByVal url As String, ByVal width As Integer, ByVal height As Integer, ByVal popup As Boolean, ByVal usr As String, ByVal app As String, ByVal rguid As String, ByVal subcategory As String, ByVal userState As Object)
            ' Creates the Update_MenuItems completion delegate once and keeps it in its field for
            ' reuse.
            If (Me.Update_MenuItemsOperationCompleted Is Nothing) Then
                Me.Update_MenuItemsOperationCompleted = AddressOf Me.OnUpdate_MenuItemsOperationCompleted
            End If
            ' Fire-and-return request. The outcome is delivered later through
            ' Update_MenuItemsCompleted.
            Me.InvokeAsync("Update_MenuItems", New Object() {sak, site, category, menu, title, tooltip, url, width, height, popup, usr, app, rguid, subcategory}, Me.Update_MenuItemsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked by the base class when an Update_MenuItems asynchronous call ends.
        ''' </summary>
        Private Sub OnUpdate_MenuItemsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion data is discarded.
            If (Not (Me.Update_MenuItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState so handlers can distinguish
                ' success, failure and cancellation.
                RaiseEvent Update_MenuItemsCompleted(Me, New Update_MenuItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delete_MenuItems has user rather than the usr of Update_MenuItems, so the two requests
        ''' use different element names for that value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_MenuItems", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_MenuItems(ByVal sak As String, ByVal site As String, ByVal category As String, ByVal menu As String, ByVal user As String, ByVal url As String, ByVal rguid As String, ByVal subcategory As String) As Boolean
            ' Eight values in declaration order: site, category, menu and subcategory, plus rguid,
            ' are sent alongside sak, user and url.
            Dim results() As Object = Me.Invoke("Delete_MenuItems", New Object() {sak, site, category, menu, user, url, rguid, subcategory})
            ' A SOAP fault throws from Invoke before reaching this cast.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short overload, with no caller token in the completion args.
        ''' </summary>
        Public Overloads Sub Delete_MenuItemsAsync(ByVal sak As String, ByVal site As String, ByVal category As String, ByVal menu As String, ByVal user As String, ByVal url As String, ByVal rguid As String, ByVal subcategory As String)
            Me.Delete_MenuItemsAsync(sak, site, category, menu, user, url, rguid, subcategory, Nothing)
        End Sub
        
        Public Overloads Sub Delete_MenuItemsAsync(ByVal sak As String, ByVal site As String, ByVal category As String, ByVal menu As String, ByVal user As String, ByVal url As String, ByVal rguid As String, ByVal subcategory As String, ByVal userState As Object)
            ' The first asynchronous delete creates the callback, and later calls reuse it.
            If (Me.Delete_MenuItemsOperationCompleted Is Nothing) Then
                Me.Delete_MenuItemsOperationCompleted = AddressOf Me.OnDelete_MenuItemsOperationCompleted
            End If
            ' Same payload as the blocking Delete_MenuItems. The result is reported through
            ' Delete_MenuItemsCompleted.
            Me.InvokeAsync("Delete_MenuItems", New Object() {sak, site, category, menu, user, url, rguid, subcategory}, Me.Delete_MenuItemsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler dispatched by the base class for Delete_MenuItemsAsync.
        ''' </summary>
        Private Sub OnDelete_MenuItemsOperationCompleted(ByVal arg As Object)
            ' Nothing is raised or allocated when no handler is attached.
            If (Not (Me.Delete_MenuItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args carry the server's reply in Results, or the failure in Error.
                RaiseEvent Delete_MenuItemsCompleted(Me, New Delete_MenuItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Update_Equipment declares rid as String, while most operations here declare it Integer,
        ''' so the rid element here is typed as an XML string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Equipment", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Equipment(ByVal sak As String, ByVal site As String, ByVal resource As String, ByVal description As String, ByVal serial_no As String, ByVal floor As String, ByVal PPM As Decimal, ByVal CPP As Decimal, ByVal PLU As Decimal, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As String, ByVal jobtypes As String, ByVal setup As Short, ByVal cleanup As Short, ByVal costcode As String, ByVal device_type As String, ByVal assest_no As String, ByVal metered As Boolean, ByVal ipaddress As String, ByVal manufacture As String, ByVal model As String) As Boolean
            ' Twenty-three values. PPM, CPP and PLU go out as XML decimal, setup and cleanup as
            ' XML short, and active and metered as XML boolean. Because Option Strict is Off, a
            ' caller passing an Integer such as 40000 for setup compiles but throws
            ' OverflowException during the implicit narrowing, before this request is built.
            Dim results() As Object = Me.Invoke("Update_Equipment", New Object() {sak, site, resource, description, serial_no, floor, PPM, CPP, PLU, active, user, url, rid, jobtypes, setup, cleanup, costcode, device_type, assest_no, metered, ipaddress, manufacture, model})
            ' Returns the server's Boolean verdict for the equipment update.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards the twenty-three values with userState Nothing.
        ''' </summary>
        Public Overloads Sub Update_EquipmentAsync(ByVal sak As String, ByVal site As String, ByVal resource As String, ByVal description As String, ByVal serial_no As String, ByVal floor As String, ByVal PPM As Decimal, ByVal CPP As Decimal, ByVal PLU As Decimal, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As String, ByVal jobtypes As String, ByVal setup As Short, ByVal cleanup As Short, ByVal costcode As String, ByVal device_type As String, ByVal assest_no As String, ByVal metered As Boolean, ByVal ipaddress As String, ByVal manufacture As String, ByVal model As String)
            Me.Update_EquipmentAsync(sak, site, resource, description, serial_no, floor, PPM, CPP, PLU, active, user, url, rid, jobtypes, setup, cleanup, costcode, device_type, assest_no, metered, ipaddress, manufacture, model, Nothing)
        End Sub
        
        Public Overloads Sub Update_EquipmentAsync(ByVal sak As String, ByVal site As String, ByVal resource As String, ByVal description As String, ByVal serial_no As String, ByVal floor As String, ByVal PPM As Decimal, ByVal CPP As Decimal, ByVal PLU As Decimal, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As String, ByVal jobtypes As String, ByVal setup As Short, ByVal cleanup As Short, ByVal costcode As String, ByVal device_type As String, ByVal assest_no As String, ByVal metered As Boolean, ByVal ipaddress As String, ByVal manufacture As String, ByVal model As String, ByVal userState As Object)
            ' The Update_Equipment callback is created on first use and then shared by later
            ' asynchronous calls.
            If (Me.Update_EquipmentOperationCompleted Is Nothing) Then
                Me.Update_EquipmentOperationCompleted = AddressOf Me.OnUpdate_EquipmentOperationCompleted
            End If
            ' Queues the request and returns at once. Invoke's positional rule applies here too,
            ' so this array must stay in step with the signature.
            Me.InvokeAsync("Update_Equipment", New Object() {sak, site, resource, description, serial_no, floor, PPM, CPP, PLU, active, user, url, rid, jobtypes, setup, cleanup, costcode, device_type, assest_no, metered, ipaddress, manufacture, model}, Me.Update_EquipmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Base-class callback for a finished Update_EquipmentAsync call.
        ''' </summary>
        Private Sub OnUpdate_EquipmentOperationCompleted(ByVal arg As Object)
            ' Skips work when Update_EquipmentCompleted has no subscribers.
            If (Not (Me.Update_EquipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the Boolean result, or the exception in Error, together with
                ' the original userState.
                RaiseEvent Update_EquipmentCompleted(Me, New Update_EquipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like Update_Equipment, this operation declares rid as String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Equipment", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Equipment(ByVal sak As String, ByVal site As String, ByVal resource As String, ByVal user As String, ByVal url As String, ByVal rid As String) As Boolean
            ' Six values: sak, site, resource, user, url and rid.
            Dim results() As Object = Me.Invoke("Delete_Equipment", New Object() {sak, site, resource, user, url, rid})
            ' Reads the single Boolean the server returns.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short form with no completion token.
        ''' </summary>
        Public Overloads Sub Delete_EquipmentAsync(ByVal sak As String, ByVal site As String, ByVal resource As String, ByVal user As String, ByVal url As String, ByVal rid As String)
            Me.Delete_EquipmentAsync(sak, site, resource, user, url, rid, Nothing)
        End Sub
        
        Public Overloads Sub Delete_EquipmentAsync(ByVal sak As String, ByVal site As String, ByVal resource As String, ByVal user As String, ByVal url As String, ByVal rid As String, ByVal userState As Object)
            ' Caches the Delete_Equipment completion delegate for reuse across calls.
            If (Me.Delete_EquipmentOperationCompleted Is Nothing) Then
                Me.Delete_EquipmentOperationCompleted = AddressOf Me.OnDelete_EquipmentOperationCompleted
            End If
            ' Asynchronous counterpart of Delete_Equipment, completed through
            ' Delete_EquipmentCompleted.
            Me.InvokeAsync("Delete_Equipment", New Object() {sak, site, resource, user, url, rid}, Me.Delete_EquipmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked by the base class once the Delete_Equipment exchange is over.
        ''' </summary>
        Private Sub OnDelete_EquipmentOperationCompleted(ByVal arg As Object)
            ' Without a handler, the outcome is not reported anywhere.
            If (Not (Me.Delete_EquipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled must be checked before relying on the result.
                RaiseEvent Delete_EquipmentCompleted(Me, New Delete_EquipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Update_Personnel carries twenty-four values, including a Decimal Rate and two Booleans,
        ''' active and IsManager, and ends with an Integer rid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Personnel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Personnel(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal ptype As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal title As String, ByVal address01 As String, ByVal address02 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal email As String, ByVal phone As String, ByVal phone_ext As String, ByVal mobile As String, ByVal Rate As Decimal, ByVal active As Boolean, ByVal manager_id As String, ByVal IsManager As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Order matters: manager_id is at index 19 and IsManager at index 20. Swapping two
            ' String parameters in the signature without swapping them here would silently send
            ' each value under the other's element.
            Dim results() As Object = Me.Invoke("Update_Personnel", New Object() {sak, site, payroll_id, ptype, firstname, initial, lastname, title, address01, address02, city, state, zip, email, phone, phone_ext, mobile, Rate, active, manager_id, IsManager, user, url, rid})
            ' Returns the Boolean from the first slot of the reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards the twenty-four values with userState Nothing.
        ''' </summary>
        Public Overloads Sub Update_PersonnelAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal ptype As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal title As String, ByVal address01 As String, ByVal address02 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal email As String, ByVal phone As String, ByVal phone_ext As String, ByVal mobile As String, ByVal Rate As Decimal, ByVal active As Boolean, ByVal manager_id As String, ByVal IsManager As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Update_PersonnelAsync(sak, site, payroll_id, ptype, firstname, initial, lastname, title, address01, address02, city, state, zip, email, phone, phone_ext, mobile, Rate, active, manager_id, IsManager, user, url, rid, Nothing)
        End Sub
        
        Public Overloads Sub Update_PersonnelAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal ptype As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal title As String, ByVal address01 As String, ByVal address02 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal email As String, ByVal phone As String, ByVal phone_ext As String, ByVal mobile As String, ByVal Rate As Decimal, ByVal active As Boolean, ByVal manager_id As String, ByVal IsManager As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The first Update_PersonnelAsync call creates the cached callback.
            If (Me.Update_PersonnelOperationCompleted Is Nothing) Then
                Me.Update_PersonnelOperationCompleted = AddressOf Me.OnUpdate_PersonnelOperationCompleted
            End If
            ' Same payload as the blocking call. Completion goes to Update_PersonnelCompleted.
            Me.InvokeAsync("Update_Personnel", New Object() {sak, site, payroll_id, ptype, firstname, initial, lastname, title, address01, address02, city, state, zip, email, phone, phone_ext, mobile, Rate, active, manager_id, IsManager, user, url, rid}, Me.Update_PersonnelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion dispatch for Update_PersonnelAsync.
        ''' </summary>
        Private Sub OnUpdate_PersonnelOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.Update_PersonnelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The original userState is returned so concurrent updates can be told apart.
                RaiseEvent Update_PersonnelCompleted(Me, New Update_PersonnelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delete_Personnel sends payroll_id along with the name parts firstname, initial and
        ''' lastname, and has no rid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Personnel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Personnel(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal user As String, ByVal url As String) As Boolean
            ' Eight values, matched to the signature by position.
            Dim results() As Object = Me.Invoke("Delete_Personnel", New Object() {sak, site, payroll_id, firstname, initial, lastname, user, url})
            ' A SOAP fault throws inside Invoke, so reaching this line means the server replied.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short overload, with UserState Nothing in the completion args.
        ''' </summary>
        Public Overloads Sub Delete_PersonnelAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal user As String, ByVal url As String)
            Me.Delete_PersonnelAsync(sak, site, payroll_id, firstname, initial, lastname, user, url, Nothing)
        End Sub
        
        Public Overloads Sub Delete_PersonnelAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Delegate for Delete_Personnel completions, created once and then reused.
            If (Me.Delete_PersonnelOperationCompleted Is Nothing) Then
                Me.Delete_PersonnelOperationCompleted = AddressOf Me.OnDelete_PersonnelOperationCompleted
            End If
            ' Queues the deletion. The result arrives through Delete_PersonnelCompleted.
            Me.InvokeAsync("Delete_Personnel", New Object() {sak, site, payroll_id, firstname, initial, lastname, user, url}, Me.Delete_PersonnelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when Delete_PersonnelAsync finishes.
        ''' </summary>
        Private Sub OnDelete_PersonnelOperationCompleted(ByVal arg As Object)
            ' Skips building args when nobody is subscribed.
            If (Not (Me.Delete_PersonnelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures arrive in Error rather than as thrown exceptions.
                RaiseEvent Delete_PersonnelCompleted(Me, New Delete_PersonnelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Update_Customer sends thirteen values, with code, name and the address fields as
        ''' strings, active as a boolean and rid as an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Customer", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Customer(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The array follows the declaration order, with rid last at index 12.
            Dim results() As Object = Me.Invoke("Update_Customer", New Object() {sak, site, code, name, address, city, state, zip, phone, active, user, url, rid})
            ' Returns the server's Boolean answer for the customer update.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub Update_CustomerAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Update_CustomerAsync(sak, site, code, name, address, city, state, zip, phone, active, user, url, rid, Nothing)
        End Sub
        
        Public Overloads Sub Update_CustomerAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Creates the Update_Customer completion delegate on the first asynchronous call and
            ' stores it for later ones.
            If (Me.Update_CustomerOperationCompleted Is Nothing) Then
                Me.Update_CustomerOperationCompleted = AddressOf Me.OnUpdate_CustomerOperationCompleted
            End If
            ' Starts the request without blocking. Completion is routed through the cached
            ' Update_CustomerOperationCompleted delegate.
            Me.InvokeAsync("Update_Customer", New Object() {sak, site, code, name, address, city, state, zip, phone, active, user, url, rid}, Me.Update_CustomerOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
