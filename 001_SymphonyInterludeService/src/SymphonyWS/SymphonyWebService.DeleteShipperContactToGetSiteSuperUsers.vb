' Client proxy methods that send SOAP requests to a remote web service and return the decoded
' replies as Boolean values or DataSets. Each operation follows one pattern. A blocking function
' passes its arguments to Invoke in parameter order and converts the first element of the returned
' array. A short Async overload forwards to a longer one with a Nothing user state, and the longer
' overload creates a reusable completion delegate on first use and calls InvokeAsync. A private
' handler then turns the framework's InvokeCompletedEventArgs into that operation's own Completed
' event, so callers should subscribe to the event before starting the Async call.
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
        ''' Turns the completion data for an Update_Shippers_Contact call into the typed
        ''' Update_Shippers_ContactCompleted event, in the same way as every handler below.
        ''' </summary>
        Private Sub OnUpdate_Shippers_ContactOperationCompleted(ByVal arg As Object)
            ' Update_Shippers_ContactCompletedEvent is the hidden delegate field VB keeps for the
            ' event; testing it skips building the event arguments when no handler is attached,
            ' and the reply is then simply dropped.
            If (Not (Me.Update_Shippers_ContactCompletedEvent) Is Nothing) Then
                ' The cast throws InvalidCastException for anything but InvokeCompletedEventArgs,
                ' so this method only works as an InvokeAsync completion callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged; when the
                ' call failed, Error carries the exception and there is no usable result.
                RaiseEvent Update_Shippers_ContactCompleted(Me, New Update_Shippers_ContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Shipper_Contact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Shipper_Contact(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Invoke blocks until the reply arrives and throws on a SOAP fault or a transport
            ' failure. The name string must equal this function's name so the framework reads its
            ' SoapDocumentMethod attribute, and the array must follow the parameter list because
            ' the wrapped request is built by position.
            Dim results() As Object = Me.Invoke("Delete_Shipper_Contact", New Object() {sak, site, code, contact, user, url, rid})
            ' Element 0 holds the operation's return value; converting Nothing to Boolean yields
            ' False, so an empty reply reads the same as a False answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_Shipper_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' With Nothing as the user state, a handler cannot tell overlapping calls apart; use
            ' the longer overload when several Delete_Shipper_Contact requests may be in flight.
            Me.Delete_Shipper_ContactAsync(sak, site, code, contact, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_Shipper_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The delegate is built on the first call and reused afterwards, so every
            ' Delete_Shipper_Contact request from this proxy instance completes through the same
            ' callback.
            If (Me.Delete_Shipper_ContactOperationCompleted Is Nothing) Then
                Me.Delete_Shipper_ContactOperationCompleted = AddressOf Me.OnDelete_Shipper_ContactOperationCompleted
            End If
            ' InvokeAsync returns at once and sends the same ordered array as the blocking call;
            ' userState comes back in the completion data and can be passed to CancelAsync to stop
            ' this particular request.
            Me.InvokeAsync("Delete_Shipper_Contact", New Object() {sak, site, code, contact, user, url, rid}, Me.Delete_Shipper_ContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous Delete_Shipper_Contact finishes, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnDelete_Shipper_ContactOperationCompleted(ByVal arg As Object)
            ' With no subscriber the outcome, including any error, is discarded without a trace.
            If (Not (Me.Delete_Shipper_ContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply sits at position 0 of Results and is handed to the typed args;
                ' a cancelled call arrives with Cancelled set rather than a result.
                RaiseEvent Delete_Shipper_ContactCompleted(Me, New Delete_Shipper_ContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Fleet", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Fleet(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' sak leads the argument array of every operation here, followed by site; both are
            ' sent as text exactly as given, with no client-side checks.
            Dim results() As Object = Me.Invoke("Get_Fleet", New Object() {sak, site})
            ' The reply is deserialized into a DataSet; a Nothing result stays Nothing, so callers
            ' must check it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Get_FleetAsync(ByVal sak As String, ByVal site As String)
            ' Equivalent to calling the longer overload with Nothing as userState.
            Me.Get_FleetAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Get_FleetAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Get_FleetOperationCompleted is filled once per proxy instance, so after the first
            ' call this test is false.
            If (Me.Get_FleetOperationCompleted Is Nothing) Then
                Me.Get_FleetOperationCompleted = AddressOf Me.OnGet_FleetOperationCompleted
            End If
            ' Control returns immediately; the DataSet reaches subscribers through
            ' OnGet_FleetOperationCompleted and the Get_FleetCompleted event.
            Me.InvokeAsync("Get_Fleet", New Object() {sak, site}, Me.Get_FleetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Get_Fleet, wired up lazily by the longer Get_FleetAsync overload.
        ''' </summary>
        Private Sub OnGet_FleetOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing listens to Get_FleetCompleted.
            If (Not (Me.Get_FleetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet in Results(0) is passed on untouched inside the typed event args.
                RaiseEvent Get_FleetCompleted(Me, New Get_FleetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetFleetByID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFleetByID(ByVal sak As String, ByVal rid As String) As System.Data.DataSet
            ' rid is a String here, unlike the Integer rid of Delete_Shipper_Contact and
            ' GetSalesPersonByRow, so it goes out as text with no numeric check on the client.
            Dim results() As Object = Me.Invoke("GetFleetByID", New Object() {sak, rid})
            ' Nothing in, Nothing out: an empty reply is returned as a Nothing DataSet rather than
            ' raising an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFleetByIDAsync(ByVal sak As String, ByVal rid As String)
            Me.GetFleetByIDAsync(sak, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFleetByIDAsync(ByVal sak As String, ByVal rid As String, ByVal userState As Object)
            If (Me.GetFleetByIDOperationCompleted Is Nothing) Then
                ' Set only once; later GetFleetByIDAsync calls reuse this delegate.
                Me.GetFleetByIDOperationCompleted = AddressOf Me.OnGetFleetByIDOperationCompleted
            End If
            ' The name string must match GetFleetByID, because InvokeAsync looks up that
            ' function's SOAP metadata by name.
            Me.InvokeAsync("GetFleetByID", New Object() {sak, rid}, Me.GetFleetByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFleetByIDOperationCompleted(ByVal arg As Object)
            ' Without a GetFleetByIDCompleted subscriber the reply is ignored.
            If (Not (Me.GetFleetByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFleetByIDCompleted(Me, New GetFleetByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Fleet", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Fleet(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal businessunit As String, ByVal devicetype As String, ByVal devicename As String, ByVal manufacturer As String, ByVal model As String, ByVal SerialNo As String, ByVal AssetNo As String, ByVal Floor As String, ByVal InstallDate As String, ByVal WarrantyExp As String, ByVal Warranty As Integer, ByVal LastMeter As Integer, ByVal NetworkID As String, ByVal IPAddress As String, ByVal Leased As Integer, ByVal LeaseTerm As Integer, ByVal LeaseDate As String, ByVal Active As Integer, ByVal user As String, ByVal url As String) As Boolean
            ' Twenty-three values go out in this exact order. Warranty, LastMeter, Leased,
            ' LeaseTerm and Active are Integers while the date fields are plain strings, so any
            ' date formatting happens before this call. Adding or reordering a parameter needs the
            ' same change in both Update_FleetAsync overloads.
            Dim results() As Object = Me.Invoke("Update_Fleet", New Object() {sak, site, rid, businessunit, devicetype, devicename, manufacturer, model, SerialNo, AssetNo, Floor, InstallDate, WarrantyExp, Warranty, LastMeter, NetworkID, IPAddress, Leased, LeaseTerm, LeaseDate, Active, user, url})
            ' A Nothing reply converts to False, the same as an explicit False answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_FleetAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal businessunit As String, ByVal devicetype As String, ByVal devicename As String, ByVal manufacturer As String, ByVal model As String, ByVal SerialNo As String, ByVal AssetNo As String, ByVal Floor As String, ByVal InstallDate As String, ByVal WarrantyExp As String, ByVal Warranty As Integer, ByVal LastMeter As Integer, ByVal NetworkID As String, ByVal IPAddress As String, ByVal Leased As Integer, ByVal LeaseTerm As Integer, ByVal LeaseDate As String, ByVal Active As Integer, ByVal user As String, ByVal url As String)
            ' Repeats all twenty-three arguments and appends Nothing; keep it in step with the
            ' longer overload whenever the parameter list changes.
            Me.Update_FleetAsync(sak, site, rid, businessunit, devicetype, devicename, manufacturer, model, SerialNo, AssetNo, Floor, InstallDate, WarrantyExp, Warranty, LastMeter, NetworkID, IPAddress, Leased, LeaseTerm, LeaseDate, Active, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_FleetAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal businessunit As String, ByVal devicetype As String, ByVal devicename As String, ByVal manufacturer As String, ByVal model As String, ByVal SerialNo As String, ByVal AssetNo As String, ByVal Floor As String, ByVal InstallDate As String, ByVal WarrantyExp As String, ByVal Warranty As Integer, ByVal LastMeter As Integer, ByVal NetworkID As String, ByVal IPAddress As String, ByVal Leased As Integer, ByVal LeaseTerm As Integer, ByVal LeaseDate As String, ByVal Active As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.Update_FleetOperationCompleted Is Nothing) Then
                ' Created on first use and shared by all later Update_Fleet asynchronous calls.
                Me.Update_FleetOperationCompleted = AddressOf Me.OnUpdate_FleetOperationCompleted
            End If
            ' Must list the arguments in the same order as Update_Fleet, because InvokeAsync
            ' reuses that function's metadata by name to build the request.
            Me.InvokeAsync("Update_Fleet", New Object() {sak, site, rid, businessunit, devicetype, devicename, manufacturer, model, SerialNo, AssetNo, Floor, InstallDate, WarrantyExp, Warranty, LastMeter, NetworkID, IPAddress, Leased, LeaseTerm, LeaseDate, Active, user, url}, Me.Update_FleetOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_FleetOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event args are built for the Update_Fleet reply.
            If (Not (Me.Update_FleetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is non-null here if the service rejected the update or the connection
                ' failed; the Boolean is only meaningful when it is not.
                RaiseEvent Update_FleetCompleted(Me, New Update_FleetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Fleet", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Fleet(ByVal sak As String, ByVal site As String, ByVal devicename As String, ByVal user As String, ByVal url As String, ByVal rid As String) As Boolean
            ' rid comes last here, after user and url, while Update_Fleet takes it third; each
            ' array follows its own method's parameter list, so orders must not be copied between
            ' operations.
            Dim results() As Object = Me.Invoke("Delete_Fleet", New Object() {sak, site, devicename, user, url, rid})
            ' False results either from the service or from an empty reply converted by CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_FleetAsync(ByVal sak As String, ByVal site As String, ByVal devicename As String, ByVal user As String, ByVal url As String, ByVal rid As String)
            ' Forwards with Nothing as the user state, so concurrent Delete_Fleet calls are
            ' indistinguishable in the Completed event.
            Me.Delete_FleetAsync(sak, site, devicename, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_FleetAsync(ByVal sak As String, ByVal site As String, ByVal devicename As String, ByVal user As String, ByVal url As String, ByVal rid As String, ByVal userState As Object)
            If (Me.Delete_FleetOperationCompleted Is Nothing) Then
                Me.Delete_FleetOperationCompleted = AddressOf Me.OnDelete_FleetOperationCompleted
            End If
            ' Same six values in the same order as Delete_Fleet, with rid still last.
            Me.InvokeAsync("Delete_Fleet", New Object() {sak, site, devicename, user, url, rid}, Me.Delete_FleetOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelete_FleetOperationCompleted(ByVal arg As Object)
            ' Only raises Delete_FleetCompleted when a handler is attached.
            If (Not (Me.Delete_FleetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_FleetCompleted(Me, New Delete_FleetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsValidPersonnel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsValidPersonnel(ByVal sak As String, ByVal payroll_id As String) As Boolean
            ' payroll_id is sent as a string; a transport or SOAP failure surfaces as an
            ' exception, not as a False answer.
            Dim results() As Object = Me.Invoke("IsValidPersonnel", New Object() {sak, payroll_id})
            ' Element 0 is the Boolean reply; an empty reply becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsValidPersonnelAsync(ByVal sak As String, ByVal payroll_id As String)
            Me.IsValidPersonnelAsync(sak, payroll_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsValidPersonnelAsync(ByVal sak As String, ByVal payroll_id As String, ByVal userState As Object)
            ' The IsValidPersonnel callback delegate is created on the first asynchronous call and
            ' reused afterwards.
            If (Me.IsValidPersonnelOperationCompleted Is Nothing) Then
                Me.IsValidPersonnelOperationCompleted = AddressOf Me.OnIsValidPersonnelOperationCompleted
            End If
            ' Returns at once; userState travels back unchanged in the completion data.
            Me.InvokeAsync("IsValidPersonnel", New Object() {sak, payroll_id}, Me.IsValidPersonnelOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsValidPersonnelOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the validation outcome is lost.
            If (Not (Me.IsValidPersonnelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsValidPersonnelCompleted(Me, New IsValidPersonnelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSalesPersonByRow", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSalesPersonByRow(ByVal sak As String, ByVal rid As Integer) As System.Data.DataSet
            ' rid is an Integer here and is serialized as a number, so it cannot carry a
            ' leading-zero or text key.
            Dim results() As Object = Me.Invoke("GetSalesPersonByRow", New Object() {sak, rid})
            ' Returns a DataSet or Nothing; callers must handle both.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSalesPersonByRowAsync(ByVal sak As String, ByVal rid As Integer)
            Me.GetSalesPersonByRowAsync(sak, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSalesPersonByRowAsync(ByVal sak As String, ByVal rid As Integer, ByVal userState As Object)
            ' Lazily created once per proxy instance.
            If (Me.GetSalesPersonByRowOperationCompleted Is Nothing) Then
                Me.GetSalesPersonByRowOperationCompleted = AddressOf Me.OnGetSalesPersonByRowOperationCompleted
            End If
            ' Arguments match GetSalesPersonByRow in type and order: sak, then the Integer rid.
            Me.InvokeAsync("GetSalesPersonByRow", New Object() {sak, rid}, Me.GetSalesPersonByRowOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSalesPersonByRowOperationCompleted(ByVal arg As Object)
            ' Skips work when GetSalesPersonByRowCompleted has no handler.
            If (Not (Me.GetSalesPersonByRowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSalesPersonByRowCompleted(Me, New GetSalesPersonByRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobList", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobList(ByVal sak As String, ByVal site As String, ByVal PRJGUID As String, ByVal filter As String) As System.Data.DataSet
            ' PRJGUID and filter pass through as strings with no validation or escaping on this
            ' side.
            Dim results() As Object = Me.Invoke("GetJobList", New Object() {sak, site, PRJGUID, filter})
            ' The resulting DataSet, or Nothing, goes straight back to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobListAsync(ByVal sak As String, ByVal site As String, ByVal PRJGUID As String, ByVal filter As String)
            ' Forwards all four arguments plus a Nothing user state.
            Me.GetJobListAsync(sak, site, PRJGUID, filter, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobListAsync(ByVal sak As String, ByVal site As String, ByVal PRJGUID As String, ByVal filter As String, ByVal userState As Object)
            If (Me.GetJobListOperationCompleted Is Nothing) Then
                Me.GetJobListOperationCompleted = AddressOf Me.OnGetJobListOperationCompleted
            End If
            ' Four values in the same order as GetJobList; InvokeAsync reuses that function's SOAP
            ' attribute by name.
            Me.InvokeAsync("GetJobList", New Object() {sak, site, PRJGUID, filter}, Me.GetJobListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobListOperationCompleted(ByVal arg As Object)
            ' No subscriber, no GetJobListCompleted event.
            If (Not (Me.GetJobListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobListCompleted(Me, New GetJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectInfo(ByVal sak As String, ByVal ProjectID As String) As System.Data.DataSet
            ' ProjectID is the only argument after sak and is sent as text.
            Dim results() As Object = Me.Invoke("GetProjectInfo", New Object() {sak, ProjectID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProjectInfoAsync(ByVal sak As String, ByVal ProjectID As String)
            Me.GetProjectInfoAsync(sak, ProjectID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProjectInfoAsync(ByVal sak As String, ByVal ProjectID As String, ByVal userState As Object)
            ' Built on first use and kept for later GetProjectInfoAsync calls.
            If (Me.GetProjectInfoOperationCompleted Is Nothing) Then
                Me.GetProjectInfoOperationCompleted = AddressOf Me.OnGetProjectInfoOperationCompleted
            End If
            Me.InvokeAsync("GetProjectInfo", New Object() {sak, ProjectID}, Me.GetProjectInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectInfoOperationCompleted(ByVal arg As Object)
            ' Drops the reply when nothing listens to GetProjectInfoCompleted.
            If (Not (Me.GetProjectInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProjectInfoCompleted(Me, New GetProjectInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CreateProjTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateProjTicket(ByVal sak As String, ByVal dsProj As ProjTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' dsProj is written into the request by the XML serializer together with the strings;
            ' tzStandardName is passed through as text, and unlike UpdateProjTicket the reply is a
            ' DataSet rather than a Boolean.
            Dim results() As Object = Me.Invoke("CreateProjTicket", New Object() {sak, dsProj, user, url, tzStandardName})
            ' Results(0) is cast to DataSet; a non-DataSet value here would throw
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateProjTicketAsync(ByVal sak As String, ByVal dsProj As ProjTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Passes the five arguments on with a Nothing user state.
            Me.CreateProjTicketAsync(sak, dsProj, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateProjTicketAsync(ByVal sak As String, ByVal dsProj As ProjTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.CreateProjTicketOperationCompleted Is Nothing) Then
                ' The CreateProjTicket callback is created once and reused.
                Me.CreateProjTicketOperationCompleted = AddressOf Me.OnCreateProjTicketOperationCompleted
            End If
            ' The ProjTicket instance is serialized when the request is sent, so it should not be
            ' modified until completion.
            Me.InvokeAsync("CreateProjTicket", New Object() {sak, dsProj, user, url, tzStandardName}, Me.CreateProjTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateProjTicketOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless CreateProjTicketCompleted has a subscriber.
            If (Not (Me.CreateProjTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateProjTicketCompleted(Me, New CreateProjTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateProjTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateProjTicket(ByVal sak As String, ByVal projNo As String, ByVal dsOldProj As ProjTicket, ByVal dsProj As ProjTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Two ProjTicket values are sent, dsOldProj before dsProj; swapping them still
            ' compiles because both share a type, so argument order at call sites matters.
            Dim results() As Object = Me.Invoke("UpdateProjTicket", New Object() {sak, projNo, dsOldProj, dsProj, user, url, tzStandardName})
            ' A Nothing reply converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateProjTicketAsync(ByVal sak As String, ByVal projNo As String, ByVal dsOldProj As ProjTicket, ByVal dsProj As ProjTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Forwards all seven arguments plus Nothing; keep both ProjTicket values in the same
            ' order.
            Me.UpdateProjTicketAsync(sak, projNo, dsOldProj, dsProj, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateProjTicketAsync(ByVal sak As String, ByVal projNo As String, ByVal dsOldProj As ProjTicket, ByVal dsProj As ProjTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.UpdateProjTicketOperationCompleted Is Nothing) Then
                ' Assigned once, on the first asynchronous update.
                Me.UpdateProjTicketOperationCompleted = AddressOf Me.OnUpdateProjTicketOperationCompleted
            End If
            ' Same seven values in the same order as UpdateProjTicket.
            Me.InvokeAsync("UpdateProjTicket", New Object() {sak, projNo, dsOldProj, dsProj, user, url, tzStandardName}, Me.UpdateProjTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateProjTicketOperationCompleted(ByVal arg As Object)
            ' Without an UpdateProjTicketCompleted handler the result and any error are discarded.
            If (Not (Me.UpdateProjTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateProjTicketCompleted(Me, New UpdateProjTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllSiteJobTypes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSiteJobTypes(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Sends sak and site only; the reply is a DataSet or Nothing.
            Dim results() As Object = Me.Invoke("GetAllSiteJobTypes", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllSiteJobTypesAsync(ByVal sak As String, ByVal site As String)
            Me.GetAllSiteJobTypesAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllSiteJobTypesAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetAllSiteJobTypesOperationCompleted Is Nothing) Then
                ' Created lazily and then shared by every GetAllSiteJobTypes asynchronous call.
                Me.GetAllSiteJobTypesOperationCompleted = AddressOf Me.OnGetAllSiteJobTypesOperationCompleted
            End If
            ' Returns immediately; the DataSet arrives through GetAllSiteJobTypesCompleted.
            Me.InvokeAsync("GetAllSiteJobTypes", New Object() {sak, site}, Me.GetAllSiteJobTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSiteJobTypesOperationCompleted(ByVal arg As Object)
            ' Skips building the event args when no handler is attached.
            If (Not (Me.GetAllSiteJobTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSiteJobTypesCompleted(Me, New GetAllSiteJobTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteSuperUsers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteSuperUsers(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Blocks the calling thread for the whole round trip and throws on a fault, like every
            ' blocking call in this class.
            Dim results() As Object = Me.Invoke("GetSiteSuperUsers", New Object() {sak, site})
            ' The DataSet comes back as sent, or Nothing when the reply is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
