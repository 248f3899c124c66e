' Wraps ten remote SOAP operations that create, change or remove cost codes, menu items, equipment
' and personnel records, and that set passwords and user profiles. Each operation has a blocking
' call that returns the service's Boolean reply and an event-based asynchronous call. A blocking
' method packs its arguments into an object array in declared order and passes it to the inherited
' Invoke, which builds a document/literal wrapped request and returns the reply values. An
' asynchronous pair funnels into the overload that takes userState, which lazily caches a
' completion delegate and passes it to InvokeAsync. The private On...Completed handlers then
' repackage the InvokeCompletedEventArgs into an operation-specific args object and raise that
' operation's Completed event when it has subscribers.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_CostCodes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_CostCodes(ByVal sak As String, ByVal site As String, ByVal cost_code As String, ByVal description As String, ByVal unit_cost As Decimal, ByVal unit_costB As Decimal, ByVal unit_costC As Decimal, ByVal unit_costD As Decimal, ByVal unit_costE As Decimal, ByVal unit_costF As Decimal, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal is_vat As Boolean, ByVal billable As Boolean, ByVal enabled As Boolean) As Boolean
            ' Invoke finds the web method by this name in the proxy's reflected metadata and
            ' serializes the array elements by position against that method's parameters, so these
            ' sixteen values must stay in exactly the signature's order. The call blocks until the
            ' reply arrives. A SOAP fault or a transport error surfaces here as an exception, not
            ' as a False result.
            Dim results() As Object = Me.Invoke("Update_CostCodes", New Object() {sak, site, cost_code, description, unit_cost, unit_costB, unit_costC, unit_costD, unit_costE, unit_costF, user, url, rid, is_vat, billable, enabled})
            ' The reply array holds the return value first and then any out parameters. This
            ' operation has none, so only element zero is read, and CType unboxes the deserialized
            ' Boolean exactly as the service sent it.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_CostCodesAsync(ByVal sak As String, ByVal site As String, ByVal cost_code As String, ByVal description As String, ByVal unit_cost As Decimal, ByVal unit_costB As Decimal, ByVal unit_costC As Decimal, ByVal unit_costD As Decimal, ByVal unit_costE As Decimal, ByVal unit_costF As Decimal, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal is_vat As Boolean, ByVal billable As Boolean, ByVal enabled As Boolean)
            ' Forwards with userState Nothing, so Update_CostCodesCompleted handlers see UserState
            ' as Nothing and cannot tell apart several calls started through this overload. The
            ' overload below lets the caller pass a distinct token for each call.
            Me.Update_CostCodesAsync(sak, site, cost_code, description, unit_cost, unit_costB, unit_costC, unit_costD, unit_costE, unit_costF, user, url, rid, is_vat, billable, enabled, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_CostCodesAsync(ByVal sak As String, ByVal site As String, ByVal cost_code As String, ByVal description As String, ByVal unit_cost As Decimal, ByVal unit_costB As Decimal, ByVal unit_costC As Decimal, ByVal unit_costD As Decimal, ByVal unit_costE As Decimal, ByVal unit_costF As Decimal, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal is_vat As Boolean, ByVal billable As Boolean, ByVal enabled As Boolean, ByVal userState As Object)
            ' The completion delegate is built on first use and kept in a field, so later
            ' asynchronous calls reuse the same SendOrPostCallback instead of allocating a new one
            ' each time.
            If (Me.Update_CostCodesOperationCompleted Is Nothing) Then
                Me.Update_CostCodesOperationCompleted = AddressOf Me.OnUpdate_CostCodesOperationCompleted
            End If
            ' InvokeAsync returns at once and sends the same positional array as the blocking
            ' call. When the reply or an error arrives, the cached callback receives an
            ' InvokeCompletedEventArgs with the results, error, cancel flag and this userState.
            ' Failures are never thrown to the caller here; they appear only in those arguments.
            Me.InvokeAsync("Update_CostCodes", New Object() {sak, site, cost_code, description, unit_cost, unit_costB, unit_costC, unit_costD, unit_costE, unit_costF, user, url, rid, is_vat, billable, enabled}, Me.Update_CostCodesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync hands the completion data over as a plain Object, which is why the handler
        ''' casts it before use.
        ''' </summary>
        Private Sub OnUpdate_CostCodesOperationCompleted(ByVal arg As Object)
            ' Update_CostCodesCompletedEvent is the hidden backing delegate of the
            ' Update_CostCodesCompleted event. When nobody has subscribed it is Nothing, and the
            ' reply is dropped without building any event arguments.
            If (Not (Me.Update_CostCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied straight through, so a failed
                ' or cancelled call still raises the event. Subscribers should check Error and
                ' Cancelled before relying on the result.
                RaiseEvent Update_CostCodesCompleted(Me, New Update_CostCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_CostCodes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_CostCodes(ByVal sak As String, ByVal site As String, ByVal cost_code As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Only six identifying values are sent, again in signature order. Unlike the update,
            ' there is no description, cost or flag data.
            Dim results() As Object = Me.Invoke("Delete_CostCodes", New Object() {sak, site, cost_code, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_CostCodesAsync(ByVal sak As String, ByVal site As String, ByVal cost_code As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Same forwarding pattern as the other short overloads: a Nothing userState is
            ' appended and the full overload does the work.
            Me.Delete_CostCodesAsync(sak, site, cost_code, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_CostCodesAsync(ByVal sak As String, ByVal site As String, ByVal cost_code As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Each operation keeps its own delegate field. That is how a finished delete is routed
            ' to OnDelete_CostCodesOperationCompleted and Delete_CostCodesCompleted, rather than
            ' to the update's handler and event, even though both go through the same InvokeAsync.
            If (Me.Delete_CostCodesOperationCompleted Is Nothing) Then
                Me.Delete_CostCodesOperationCompleted = AddressOf Me.OnDelete_CostCodesOperationCompleted
            End If
            ' If two deletes run at once with different userState tokens, for example 1 and 2,
            ' each completion carries back its own token as UserState, which lets a handler match
            ' replies to requests.
            Me.InvokeAsync("Delete_CostCodes", New Object() {sak, site, cost_code, user, url, rid}, Me.Delete_CostCodesOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelete_CostCodesOperationCompleted(ByVal arg As Object)
            ' With no subscriber to Delete_CostCodesCompleted the outcome, including any error, is
            ' silently discarded.
            If (Not (Me.Delete_CostCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wrapping the shared InvokeCompletedEventArgs in an operation-specific type gives
                ' each event its own args class, while the four values inside are the same ones
                ' InvokeAsync produced.
                RaiseEvent Delete_CostCodesCompleted(Me, New Delete_CostCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/SetPassword", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetPassword(ByVal sak As String, ByVal site As String, ByVal uid As String, ByVal pwd As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The seven values go out as sak, site, uid, pwd, user, url, rid. uid and pwd are both
            ' strings, so swapping them at a call site still compiles but puts each value in the
            ' other's element.
            Dim results() As Object = Me.Invoke("SetPassword", New Object() {sak, site, uid, pwd, user, url, rid})
            ' A True or False here is the service's own answer; transport and fault errors never
            ' reach this line because Invoke throws first.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetPasswordAsync(ByVal sak As String, ByVal site As String, ByVal uid As String, ByVal pwd As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Appends a Nothing userState, so SetPasswordCompleted handlers cannot tell calls made
            ' through this overload apart.
            Me.SetPasswordAsync(sak, site, uid, pwd, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetPasswordAsync(ByVal sak As String, ByVal site As String, ByVal uid As String, ByVal pwd As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused by every later
            ' SetPasswordAsync call.
            If (Me.SetPasswordOperationCompleted Is Nothing) Then
                Me.SetPasswordOperationCompleted = AddressOf Me.OnSetPasswordOperationCompleted
            End If
            ' Whatever object is passed as userState comes back unchanged as UserState in
            ' SetPasswordCompletedEventArgs; the request itself does not carry it to the service.
            Me.InvokeAsync("SetPassword", New Object() {sak, site, uid, pwd, user, url, rid}, Me.SetPasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetPasswordOperationCompleted(ByVal arg As Object)
            ' Without a SetPasswordCompleted subscriber the completion is ignored, including any
            ' error raised by the call.
            If (Not (Me.SetPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through unchanged, so the event fires for
                ' failures as well as successes.
                RaiseEvent SetPasswordCompleted(Me, New SetPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateUserProfile", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateUserProfile(ByVal sak As String, ByVal site As String, ByVal FirstName As String, ByVal LastName As String, ByVal Email As String, ByVal Firm As String, ByVal Address01 As String, ByVal Address02 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Phone As String, ByVal Phone_Ext As String, ByVal Title As String, ByVal Department As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal autolog As Boolean, ByVal sid As String, ByVal timezoneid As String) As Boolean
            ' Twenty-one values are sent. Apart from rid, the only Integer, and autolog, the only
            ' Boolean, all are strings, so the compiler cannot catch a misplaced argument. Passing
            ' City and State swapped, for example, sends each value under the other's element
            ' name.
            Dim results() As Object = Me.Invoke("UpdateUserProfile", New Object() {sak, site, FirstName, LastName, Email, Firm, Address01, Address02, City, State, Zip, Phone, Phone_Ext, Title, Department, user, url, rid, autolog, sid, timezoneid})
            ' As in the other blocking calls, element zero of the reply is the service's Boolean
            ' answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateUserProfileAsync(ByVal sak As String, ByVal site As String, ByVal FirstName As String, ByVal LastName As String, ByVal Email As String, ByVal Firm As String, ByVal Address01 As String, ByVal Address02 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Phone As String, ByVal Phone_Ext As String, ByVal Title As String, ByVal Department As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal autolog As Boolean, ByVal sid As String, ByVal timezoneid As String)
            ' Forwards all twenty-one profile values plus a Nothing userState to the full
            ' overload.
            Me.UpdateUserProfileAsync(sak, site, FirstName, LastName, Email, Firm, Address01, Address02, City, State, Zip, Phone, Phone_Ext, Title, Department, user, url, rid, autolog, sid, timezoneid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateUserProfileAsync(ByVal sak As String, ByVal site As String, ByVal FirstName As String, ByVal LastName As String, ByVal Email As String, ByVal Firm As String, ByVal Address01 As String, ByVal Address02 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Phone As String, ByVal Phone_Ext As String, ByVal Title As String, ByVal Department As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal autolog As Boolean, ByVal sid As String, ByVal timezoneid As String, ByVal userState As Object)
            ' Lazily caches the completion delegate so repeated profile updates share one callback
            ' instance.
            If (Me.UpdateUserProfileOperationCompleted Is Nothing) Then
                Me.UpdateUserProfileOperationCompleted = AddressOf Me.OnUpdateUserProfileOperationCompleted
            End If
            ' The parameter array here must match the blocking call's array element for element,
            ' because both are serialized against the same web method description.
            Me.InvokeAsync("UpdateUserProfile", New Object() {sak, site, FirstName, LastName, Email, Firm, Address01, Address02, City, State, Zip, Phone, Phone_Ext, Title, Department, user, url, rid, autolog, sid, timezoneid}, Me.UpdateUserProfileOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateUserProfileOperationCompleted(ByVal arg As Object)
            ' The UpdateUserProfileCompleted event is raised only when it has at least one handler
            ' attached.
            If (Not (Me.UpdateUserProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object receives the raw results array; reading the Boolean out of
                ' it is left to that args class.
                RaiseEvent UpdateUserProfileCompleted(Me, New UpdateUserProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_MenuItems", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_MenuItems(ByVal sak As String, ByVal site As String, ByVal category As String, ByVal menu As String, ByVal title As String, ByVal tooltip As String, ByVal url As String, ByVal width As Integer, ByVal height As Integer, ByVal popup As Boolean, ByVal usr As String, ByVal app As String, ByVal rguid As String) As Boolean
            ' This operation takes usr, app and rguid instead of the user, url, rid trio used by
            ' most operations here, and it sends width and height as Integers. Its argument lists
            ' therefore cannot be copied from the other calls.
            Dim results() As Object = Me.Invoke("Update_MenuItems", New Object() {sak, site, category, menu, title, tooltip, url, width, height, popup, usr, app, rguid})
            ' Reads the Boolean reply from element zero of the returned array.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_MenuItemsAsync(ByVal sak As String, ByVal site As String, ByVal category As String, ByVal menu As String, ByVal title As String, ByVal tooltip As String, ByVal url As String, ByVal width As Integer, ByVal height As Integer, ByVal popup As Boolean, ByVal usr As String, ByVal app As String, ByVal rguid As String)
            ' Adds a Nothing userState and delegates to the full asynchronous overload.
            Me.Update_MenuItemsAsync(sak, site, category, menu, title, tooltip, url, width, height, popup, usr, app, rguid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_MenuItemsAsync(ByVal sak As String, ByVal site As String, ByVal category As String, ByVal menu As String, ByVal title As String, ByVal tooltip As String, ByVal url As String, ByVal width As Integer, ByVal height As Integer, ByVal popup As Boolean, ByVal usr As String, ByVal app As String, ByVal rguid As String, ByVal userState As Object)
            ' Creates the Update_MenuItems completion delegate only on the first asynchronous call
            ' and keeps it for later ones.
            If (Me.Update_MenuItemsOperationCompleted Is Nothing) Then
                Me.Update_MenuItemsOperationCompleted = AddressOf Me.OnUpdate_MenuItemsOperationCompleted
            End If
            ' Thirteen values are queued in signature order; the method returns before the service
            ' has replied.
            Me.InvokeAsync("Update_MenuItems", New Object() {sak, site, category, menu, title, tooltip, url, width, height, popup, usr, app, rguid}, Me.Update_MenuItemsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_MenuItemsOperationCompleted(ByVal arg As Object)
            ' If Update_MenuItemsCompleted has no handlers, the result and any error are
            ' discarded.
            If (Not (Me.Update_MenuItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the same results, error, cancel flag and userState
                ' that InvokeAsync reported.
                RaiseEvent Update_MenuItemsCompleted(Me, New Update_MenuItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_MenuItems", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_MenuItems(ByVal sak As String, ByVal site As String, ByVal category As String, ByVal menu As String, ByVal user As String, ByVal url As String, ByVal rguid As String) As Boolean
            ' The menu entry to delete is identified by category and menu within the site, and
            ' rguid is sent as a string, as in the update.
            Dim results() As Object = Me.Invoke("Delete_MenuItems", New Object() {sak, site, category, menu, user, url, rguid})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_MenuItemsAsync(ByVal sak As String, ByVal site As String, ByVal category As String, ByVal menu As String, ByVal user As String, ByVal url As String, ByVal rguid As String)
            ' Forwards with userState Nothing, so completions from this overload cannot be matched
            ' to their requests by token.
            Me.Delete_MenuItemsAsync(sak, site, category, menu, user, url, rguid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_MenuItemsAsync(ByVal sak As String, ByVal site As String, ByVal category As String, ByVal menu As String, ByVal user As String, ByVal url As String, ByVal rguid As String, ByVal userState As Object)
            ' Uses a separate cached delegate from Update_MenuItems so that deletes raise
            ' Delete_MenuItemsCompleted, not the update event.
            If (Me.Delete_MenuItemsOperationCompleted Is Nothing) Then
                Me.Delete_MenuItemsOperationCompleted = AddressOf Me.OnDelete_MenuItemsOperationCompleted
            End If
            ' Seven values are queued for the delete; any failure is reported only through the
            ' completion event.
            Me.InvokeAsync("Delete_MenuItems", New Object() {sak, site, category, menu, user, url, rguid}, Me.Delete_MenuItemsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelete_MenuItemsOperationCompleted(ByVal arg As Object)
            ' No event arguments are built when nothing is subscribed to
            ' Delete_MenuItemsCompleted.
            If (Not (Me.Delete_MenuItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the four completion values through unchanged into
                ' Delete_MenuItemsCompletedEventArgs.
                RaiseEvent Delete_MenuItemsCompleted(Me, New Delete_MenuItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Equipment", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Equipment(ByVal sak As String, ByVal site As String, ByVal resource As String, ByVal description As String, ByVal serial_no As String, ByVal floor As String, ByVal PPM As Decimal, ByVal CPP As Decimal, ByVal PLU As Decimal, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal jobtypes As String, ByVal setup As Short, ByVal cleanup As Short, ByVal costcode As String, ByVal device_type As String, ByVal assest_no As String, ByVal metered As Boolean, ByVal ipaddress As String, ByVal manufacture As String) As Boolean
            ' PPM, CPP and PLU are Decimal and setup and cleanup are Short. With Option Strict
            ' Off, an Integer variable holding 40000 compiles as a setup argument but throws
            ' OverflowException when narrowed at the call, before any request is built. All
            ' twenty-two values must keep signature order in this array.
            Dim results() As Object = Me.Invoke("Update_Equipment", New Object() {sak, site, resource, description, serial_no, floor, PPM, CPP, PLU, active, user, url, rid, jobtypes, setup, cleanup, costcode, device_type, assest_no, metered, ipaddress, manufacture})
            ' Element zero is the Boolean reply; there are no out parameters after it.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_EquipmentAsync(ByVal sak As String, ByVal site As String, ByVal resource As String, ByVal description As String, ByVal serial_no As String, ByVal floor As String, ByVal PPM As Decimal, ByVal CPP As Decimal, ByVal PLU As Decimal, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal jobtypes As String, ByVal setup As Short, ByVal cleanup As Short, ByVal costcode As String, ByVal device_type As String, ByVal assest_no As String, ByVal metered As Boolean, ByVal ipaddress As String, ByVal manufacture As String)
            ' Forwards the twenty-two equipment values with a Nothing userState.
            Me.Update_EquipmentAsync(sak, site, resource, description, serial_no, floor, PPM, CPP, PLU, active, user, url, rid, jobtypes, setup, cleanup, costcode, device_type, assest_no, metered, ipaddress, manufacture, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_EquipmentAsync(ByVal sak As String, ByVal site As String, ByVal resource As String, ByVal description As String, ByVal serial_no As String, ByVal floor As String, ByVal PPM As Decimal, ByVal CPP As Decimal, ByVal PLU As Decimal, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal jobtypes As String, ByVal setup As Short, ByVal cleanup As Short, ByVal costcode As String, ByVal device_type As String, ByVal assest_no As String, ByVal metered As Boolean, ByVal ipaddress As String, ByVal manufacture As String, ByVal userState As Object)
            ' The delegate for equipment updates is created on first use and reused afterwards.
            If (Me.Update_EquipmentOperationCompleted Is Nothing) Then
                Me.Update_EquipmentOperationCompleted = AddressOf Me.OnUpdate_EquipmentOperationCompleted
            End If
            ' The queued array mirrors the blocking call's array exactly, including the Short and
            ' Decimal values, which are serialized with their own XML types.
            Me.InvokeAsync("Update_Equipment", New Object() {sak, site, resource, description, serial_no, floor, PPM, CPP, PLU, active, user, url, rid, jobtypes, setup, cleanup, costcode, device_type, assest_no, metered, ipaddress, manufacture}, Me.Update_EquipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_EquipmentOperationCompleted(ByVal arg As Object)
            ' Skips the cast and the allocation when Update_EquipmentCompleted has no handlers.
            If (Not (Me.Update_EquipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures and cancellations are forwarded in the args object rather than thrown.
                RaiseEvent Update_EquipmentCompleted(Me, New Update_EquipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Equipment", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Equipment(ByVal sak As String, ByVal site As String, ByVal resource As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' An equipment record is removed by its resource string within the site, together with
            ' the user, url and rid values used by the other delete calls.
            Dim results() As Object = Me.Invoke("Delete_Equipment", New Object() {sak, site, resource, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_EquipmentAsync(ByVal sak As String, ByVal site As String, ByVal resource As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Adds a Nothing userState and calls the full overload.
            Me.Delete_EquipmentAsync(sak, site, resource, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_EquipmentAsync(ByVal sak As String, ByVal site As String, ByVal resource As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Each delete operation has its own cached callback; this one leads to
            ' OnDelete_EquipmentOperationCompleted.
            If (Me.Delete_EquipmentOperationCompleted Is Nothing) Then
                Me.Delete_EquipmentOperationCompleted = AddressOf Me.OnDelete_EquipmentOperationCompleted
            End If
            ' Returns immediately; the outcome arrives later through Delete_EquipmentCompleted.
            Me.InvokeAsync("Delete_Equipment", New Object() {sak, site, resource, user, url, rid}, Me.Delete_EquipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelete_EquipmentOperationCompleted(ByVal arg As Object)
            ' Without subscribers to Delete_EquipmentCompleted, the reply is dropped.
            If (Not (Me.Delete_EquipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the four values InvokeAsync supplied and raises the
                ' event with this proxy as sender.
                RaiseEvent Delete_EquipmentCompleted(Me, New Delete_EquipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Personnel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Personnel(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal ptype As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal title As String, ByVal address01 As String, ByVal address02 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal email As String, ByVal phone As String, ByVal phone_ext As String, ByVal mobile As String, ByVal Rate As Decimal, ByVal active As Boolean, ByVal manager_id As String, ByVal IsManager As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Twenty-four values are sent. Rate is the only Decimal, and active and IsManager are
            ' Booleans separated only by manager_id, so swapping the two flags at a call site
            ' compiles but changes which one the service receives.
            Dim results() As Object = Me.Invoke("Update_Personnel", New Object() {sak, site, payroll_id, ptype, firstname, initial, lastname, title, address01, address02, city, state, zip, email, phone, phone_ext, mobile, Rate, active, manager_id, IsManager, user, url, rid})
            ' Returns the service's Boolean answer from the first reply element.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_PersonnelAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal ptype As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal title As String, ByVal address01 As String, ByVal address02 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal email As String, ByVal phone As String, ByVal phone_ext As String, ByVal mobile As String, ByVal Rate As Decimal, ByVal active As Boolean, ByVal manager_id As String, ByVal IsManager As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Forwards every personnel field plus a Nothing userState to the full overload.
            Me.Update_PersonnelAsync(sak, site, payroll_id, ptype, firstname, initial, lastname, title, address01, address02, city, state, zip, email, phone, phone_ext, mobile, Rate, active, manager_id, IsManager, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_PersonnelAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal ptype As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal title As String, ByVal address01 As String, ByVal address02 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal email As String, ByVal phone As String, ByVal phone_ext As String, ByVal mobile As String, ByVal Rate As Decimal, ByVal active As Boolean, ByVal manager_id As String, ByVal IsManager As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Creates the personnel-update completion delegate only once per proxy instance.
            If (Me.Update_PersonnelOperationCompleted Is Nothing) Then
                Me.Update_PersonnelOperationCompleted = AddressOf Me.OnUpdate_PersonnelOperationCompleted
            End If
            ' The array order must match the blocking call's; the service matches values to its
            ' parameters by position in the wrapped request.
            Me.InvokeAsync("Update_Personnel", New Object() {sak, site, payroll_id, ptype, firstname, initial, lastname, title, address01, address02, city, state, zip, email, phone, phone_ext, mobile, Rate, active, manager_id, IsManager, user, url, rid}, Me.Update_PersonnelOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_PersonnelOperationCompleted(ByVal arg As Object)
            ' The Update_PersonnelCompleted event is skipped when no handler is attached.
            If (Not (Me.Update_PersonnelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed update still raises the event, with Error set and the same userState
                ' the caller passed in.
                RaiseEvent Update_PersonnelCompleted(Me, New Update_PersonnelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Personnel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Personnel(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal user As String, ByVal url As String) As Boolean
            ' Unlike the other deletes, this one sends no rid. It identifies the person by
            ' payroll_id together with the first name, initial and last name.
            Dim results() As Object = Me.Invoke("Delete_Personnel", New Object() {sak, site, payroll_id, firstname, initial, lastname, user, url})
            ' Element zero of the reply is read as the Boolean result.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_PersonnelAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal user As String, ByVal url As String)
            ' Appends a Nothing userState before delegating to the full overload.
            Me.Delete_PersonnelAsync(sak, site, payroll_id, firstname, initial, lastname, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_PersonnelAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The Delete_Personnel completion delegate is cached after the first call, like those
            ' of the other operations.
            If (Me.Delete_PersonnelOperationCompleted Is Nothing) Then
                Me.Delete_PersonnelOperationCompleted = AddressOf Me.OnDelete_PersonnelOperationCompleted
            End If
            ' Eight values are queued in signature order, and Delete_PersonnelOperationCompleted
            ' is posted with the outcome and this userState once the service replies.
            Me.InvokeAsync("Delete_Personnel", New Object() {sak, site, payroll_id, firstname, initial, lastname, user, url}, Me.Delete_PersonnelOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
