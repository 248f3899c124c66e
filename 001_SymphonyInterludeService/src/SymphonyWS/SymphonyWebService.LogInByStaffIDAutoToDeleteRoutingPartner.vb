' Acts as a SOAP client for a remote service that handles staff logins, personnel searches,
' skills, holidays, portal results and routing partners. Each operation has the same shape: a
' blocking function packs its arguments into an object array, sends them through the base class's
' Invoke, and casts the first returned element to the declared type. The asynchronous pair of each
' operation caches a completion delegate in a per-operation field and starts the call with
' InvokeAsync. A private handler later turns the untyped completion data into that operation's
' typed event. Array values must follow the method's own parameter order, because the base class
' serializes them by position against that signature.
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
        ''' The SOAP action and namespaces here must match the service contract exactly. With
        ''' Literal use and Wrapped style, the arguments travel as child elements of a single
        ''' request element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/LogInByStaffIDAuto", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogInByStaffIDAuto(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal user As String, ByVal url As String) As Boolean
            ' Invoke finds this method's metadata by the name given and serializes the array
            ' values by position under the parameter names. It blocks until the response arrives
            ' and throws on a SOAP fault or transport failure instead of returning a value.
            Dim results() As Object = Me.Invoke("LogInByStaffIDAuto", New Object() {sak, site, staffid, user, url})
            ' The response carries one return value, so results(0) is the whole answer. With
            ' Option Strict Off the conversion happens at run time, and a Nothing element would
            ' become False rather than raise an error.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so concurrent calls started through this overload
        ''' cannot be told apart by UserState when they complete.
        ''' </summary>
        Public Overloads Sub LogInByStaffIDAutoAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal user As String, ByVal url As String)
            Me.LogInByStaffIDAutoAsync(sak, site, staffid, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object comes back unchanged in the completed event's arguments, which lets
        ''' a subscriber match a completion to the call that started it.
        ''' </summary>
        Public Overloads Sub LogInByStaffIDAutoAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The delegate is created on first use and kept in the field, so later calls reuse one
            ' callback instead of building a new delegate each time.
            If (Me.LogInByStaffIDAutoOperationCompleted Is Nothing) Then
                Me.LogInByStaffIDAutoOperationCompleted = AddressOf Me.OnLogInByStaffIDAutoOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback runs when a response, an error or a
            ' cancellation arrives, and failures reach the subscriber through the event arguments
            ' rather than being thrown here.
            Me.InvokeAsync("LogInByStaffIDAuto", New Object() {sak, site, staffid, user, url}, Me.LogInByStaffIDAutoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped callback from InvokeAsync to the public typed event. Keep it in step
        ''' with that operation's event and event-args class when renaming or adding operations.
        ''' </summary>
        Private Sub OnLogInByStaffIDAutoOperationCompleted(ByVal arg As Object)
            ' LogInByStaffIDAutoCompletedEvent is the hidden backing delegate Visual Basic creates
            ' for the event. When nobody has subscribed it is Nothing, and the outcome, including
            ' any error, is silently dropped.
            If (Not (Me.LogInByStaffIDAutoCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs. It arrives typed as
                ' Object only because of the callback delegate's signature.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw object array from the response. Error and Cancelled are
                ' passed along unchanged so subscribers can check them before reading the result.
                RaiseEvent LogInByStaffIDAutoCompleted(Me, New LogInByStaffIDAutoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same five arguments as the login call, in the same order, but the response is
        ''' deserialized as a DataSet instead of a flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/LogOutByStaffIDAuto", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogOutByStaffIDAuto(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal user As String, ByVal url As String) As System.Data.DataSet
            ' The array order sak, site, staffid, user, url mirrors the signature. Swapping two
            ' strings here would still compile and send, but each value would travel under the
            ' wrong element name.
            Dim results() As Object = Me.Invoke("LogOutByStaffIDAuto", New Object() {sak, site, staffid, user, url})
            ' The DataSet is rebuilt from the schema and data in the response. A missing result
            ' leaves Nothing, so callers should test for it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state to the full overload below.
        ''' </summary>
        Public Overloads Sub LogOutByStaffIDAutoAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal user As String, ByVal url As String)
            Me.LogOutByStaffIDAutoAsync(sak, site, staffid, user, url, Nothing)
        End Sub
        
        Public Overloads Sub LogOutByStaffIDAutoAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Each operation has its own callback field, so login and logout completions never
            ' share a handler or raise each other's events.
            If (Me.LogOutByStaffIDAutoOperationCompleted Is Nothing) Then
                Me.LogOutByStaffIDAutoOperationCompleted = AddressOf Me.OnLogOutByStaffIDAutoOperationCompleted
            End If
            ' Any exception from the logout request is captured into the completion data and
            ' surfaces in the event's Error property.
            Me.InvokeAsync("LogOutByStaffIDAuto", New Object() {sak, site, staffid, user, url}, Me.LogOutByStaffIDAutoOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogOutByStaffIDAutoOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to LogOutByStaffIDAutoCompleted, the returned DataSet is
            ' discarded.
            If (Not (Me.LogOutByStaffIDAutoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the generic completion data in the logout-specific args class, with the
                ' same four values in the same order as the other handlers.
                RaiseEvent LogOutByStaffIDAutoCompleted(Me, New LogOutByStaffIDAutoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The filter string is sent to the service exactly as given. No checking or escaping
        ''' happens on this side, so whatever the service does with it depends on the caller's
        ''' value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetPersonnelMatches", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonnelMatches(ByVal sak As String, ByVal site As String, ByVal filter As String) As System.Data.DataSet
            ' Three arguments travel in the order sak, site, filter.
            Dim results() As Object = Me.Invoke("GetPersonnelMatches", New Object() {sak, site, filter})
            ' Yields Nothing if the response holds no DataSet element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPersonnelMatchesAsync(ByVal sak As String, ByVal site As String, ByVal filter As String)
            ' Convenience form with no user state.
            Me.GetPersonnelMatchesAsync(sak, site, filter, Nothing)
        End Sub
        
        Public Overloads Sub GetPersonnelMatchesAsync(ByVal sak As String, ByVal site As String, ByVal filter As String, ByVal userState As Object)
            ' The callback is set up lazily, the same way as for every other operation here.
            If (Me.GetPersonnelMatchesOperationCompleted Is Nothing) Then
                Me.GetPersonnelMatchesOperationCompleted = AddressOf Me.OnGetPersonnelMatchesOperationCompleted
            End If
            ' Results come back through GetPersonnelMatchesCompleted, and only if a handler is
            ' attached when the call finishes.
            Me.InvokeAsync("GetPersonnelMatches", New Object() {sak, site, filter}, Me.GetPersonnelMatchesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonnelMatchesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPersonnelMatchesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw result array. Subscribers must check Error and
                ' Cancelled before treating it as a DataSet.
                RaiseEvent GetPersonnelMatchesCompleted(Me, New GetPersonnelMatchesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a Date rather than a string. XML serialization writes it as a dateTime value, so
        ''' both the time part and the kind of currdate go to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetStaffAvailability", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStaffAvailability(ByVal sak As String, ByVal site As String, ByVal currdate As Date) As System.Data.DataSet
            ' The Date goes into the array boxed. Its position, third, must match the parameter it
            ' stands for.
            Dim results() As Object = Me.Invoke("GetStaffAvailability", New Object() {sak, site, currdate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetStaffAvailabilityAsync(ByVal sak As String, ByVal site As String, ByVal currdate As Date)
            ' Passes Nothing as the user state.
            Me.GetStaffAvailabilityAsync(sak, site, currdate, Nothing)
        End Sub
        
        Public Overloads Sub GetStaffAvailabilityAsync(ByVal sak As String, ByVal site As String, ByVal currdate As Date, ByVal userState As Object)
            ' The field persists for the life of this client instance, so the first asynchronous
            ' call fixes the callback for all later ones.
            If (Me.GetStaffAvailabilityOperationCompleted Is Nothing) Then
                Me.GetStaffAvailabilityOperationCompleted = AddressOf Me.OnGetStaffAvailabilityOperationCompleted
            End If
            ' Several availability queries can run at once. Give each a distinct userState to tell
            ' their completions apart.
            Me.InvokeAsync("GetStaffAvailability", New Object() {sak, site, currdate}, Me.GetStaffAvailabilityOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStaffAvailabilityOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStaffAvailabilityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised once per finished call, whether it succeeded, failed or was cancelled.
                RaiseEvent GetStaffAvailabilityCompleted(Me, New GetStaffAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Level is an Integer and goes out as an XML int. The string arguments, including usr and
        ''' url, are sent as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/AppendPersonnelSkills", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendPersonnelSkills(ByVal sak As String, ByVal Site As String, ByVal pnlguid As String, ByVal SKILLGUID As String, ByVal Level As Integer, ByVal usr As String, ByVal url As String) As Boolean
            ' Here pnlguid comes before SKILLGUID. The delete call below uses the opposite order.
            Dim results() As Object = Me.Invoke("AppendPersonnelSkills", New Object() {sak, Site, pnlguid, SKILLGUID, Level, usr, url})
            ' Returns the Boolean from the response. A Nothing element converts to False under the
            ' loose conversion rules in force.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AppendPersonnelSkillsAsync(ByVal sak As String, ByVal Site As String, ByVal pnlguid As String, ByVal SKILLGUID As String, ByVal Level As Integer, ByVal usr As String, ByVal url As String)
            ' Forwards all seven values plus Nothing as the user state.
            Me.AppendPersonnelSkillsAsync(sak, Site, pnlguid, SKILLGUID, Level, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub AppendPersonnelSkillsAsync(ByVal sak As String, ByVal Site As String, ByVal pnlguid As String, ByVal SKILLGUID As String, ByVal Level As Integer, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.AppendPersonnelSkillsOperationCompleted Is Nothing) Then
                Me.AppendPersonnelSkillsOperationCompleted = AddressOf Me.OnAppendPersonnelSkillsOperationCompleted
            End If
            ' The array must keep the same seven positions as the synchronous call, or the service
            ' receives values under the wrong names.
            Me.InvokeAsync("AppendPersonnelSkills", New Object() {sak, Site, pnlguid, SKILLGUID, Level, usr, url}, Me.AppendPersonnelSkillsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAppendPersonnelSkillsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendPersonnelSkillsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the result so a handler can tell a failed append
                ' from one that returned False.
                RaiseEvent AppendPersonnelSkillsCompleted(Me, New AppendPersonnelSkillsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes SKILLGUID before pnlguid, the reverse of AppendPersonnelSkills. Code moving
        ''' between the two calls must not reuse one argument order for both.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/DeletePersonnelSkills", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeletePersonnelSkills(ByVal sak As String, ByVal Site As String, ByVal SKILLGUID As String, ByVal pnlguid As String, ByVal usr As String, ByVal url As String) As Boolean
            ' The array follows this method's order: sak, Site, SKILLGUID, pnlguid, usr, url.
            Dim results() As Object = Me.Invoke("DeletePersonnelSkills", New Object() {sak, Site, SKILLGUID, pnlguid, usr, url})
            ' Same conversion as the other Boolean calls: a Nothing result reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeletePersonnelSkillsAsync(ByVal sak As String, ByVal Site As String, ByVal SKILLGUID As String, ByVal pnlguid As String, ByVal usr As String, ByVal url As String)
            ' Keeps the skill-then-personnel order when forwarding to the full overload.
            Me.DeletePersonnelSkillsAsync(sak, Site, SKILLGUID, pnlguid, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub DeletePersonnelSkillsAsync(ByVal sak As String, ByVal Site As String, ByVal SKILLGUID As String, ByVal pnlguid As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeletePersonnelSkillsOperationCompleted Is Nothing) Then
                Me.DeletePersonnelSkillsOperationCompleted = AddressOf Me.OnDeletePersonnelSkillsOperationCompleted
            End If
            ' The asynchronous form sends the same six values in the same order as the blocking
            ' form.
            Me.InvokeAsync("DeletePersonnelSkills", New Object() {sak, Site, SKILLGUID, pnlguid, usr, url}, Me.DeletePersonnelSkillsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeletePersonnelSkillsOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeletePersonnelSkillsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args class for deletion receives the same four completion values as
                ' every other handler.
                RaiseEvent DeletePersonnelSkillsCompleted(Me, New DeletePersonnelSkillsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The smallest request here, needing only the key and site values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetSiteHolidays", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteHolidays(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Two arguments travel in the order sak, site.
            Dim results() As Object = Me.Invoke("GetSiteHolidays", New Object() {sak, site})
            ' The holiday list comes back as a DataSet, or Nothing if the response holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteHolidaysAsync(ByVal sak As String, ByVal site As String)
            Me.GetSiteHolidaysAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetSiteHolidaysAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The callback field is filled on first use and then reused.
            If (Me.GetSiteHolidaysOperationCompleted Is Nothing) Then
                Me.GetSiteHolidaysOperationCompleted = AddressOf Me.OnGetSiteHolidaysOperationCompleted
            End If
            Me.InvokeAsync("GetSiteHolidays", New Object() {sak, site}, Me.GetSiteHolidaysOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteHolidaysOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteHolidaysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when GetSiteHolidaysCompleted has a handler attached.
                RaiseEvent GetSiteHolidaysCompleted(Me, New GetSiteHolidaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The sixth parameter is named page rather than url, and that name becomes its element
        ''' name in the request. A description is sent along with rguid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/DeleteSiteHolidays", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteHolidays(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal description As String, ByVal user As String, ByVal page As String) As Boolean
            ' The array order sak, site, rguid, description, user, page has to match the signature
            ' position for position.
            Dim results() As Object = Me.Invoke("DeleteSiteHolidays", New Object() {sak, site, rguid, description, user, page})
            ' Returns the remote Boolean, with Nothing reading as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteSiteHolidaysAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal description As String, ByVal user As String, ByVal page As String)
            ' Convenience overload with no user state.
            Me.DeleteSiteHolidaysAsync(sak, site, rguid, description, user, page, Nothing)
        End Sub
        
        Public Overloads Sub DeleteSiteHolidaysAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal description As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            If (Me.DeleteSiteHolidaysOperationCompleted Is Nothing) Then
                Me.DeleteSiteHolidaysOperationCompleted = AddressOf Me.OnDeleteSiteHolidaysOperationCompleted
            End If
            ' Failures come back through the completed event instead of being thrown from this
            ' call.
            Me.InvokeAsync("DeleteSiteHolidays", New Object() {sak, site, rguid, description, user, page}, Me.DeleteSiteHolidaysOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSiteHolidaysOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteHolidaysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler sees the raw result together with Error, Cancelled and the caller's
                ' state.
                RaiseEvent DeleteSiteHolidaysCompleted(Me, New DeleteSiteHolidaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The where string is sent unchanged to the service. Nothing here limits or checks its
        ''' content.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetFirmPortalResults", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFirmPortalResults(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal where As String) As System.Data.DataSet
            ' Invoke uses the plain operation name here. The overload below uses a different name
            ' to reach its own message.
            Dim results() As Object = Me.Invoke("GetFirmPortalResults", New Object() {sak, site, usr, where})
            ' Returns the DataSet from the response, or Nothing if none came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetFirmPortalResultsAsync(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal where As String)
            ' Passes Nothing as the user state.
            Me.GetFirmPortalResultsAsync(sak, site, usr, where, Nothing)
        End Sub
        
        Public Overloads Sub GetFirmPortalResultsAsync(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal where As String, ByVal userState As Object)
            If (Me.GetFirmPortalResultsOperationCompleted Is Nothing) Then
                Me.GetFirmPortalResultsOperationCompleted = AddressOf Me.OnGetFirmPortalResultsOperationCompleted
            End If
            ' Completion of this four-argument version raises GetFirmPortalResultsCompleted only,
            ' never the event of the five-argument overload.
            Me.InvokeAsync("GetFirmPortalResults", New Object() {sak, site, usr, where}, Me.GetFirmPortalResultsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFirmPortalResultsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFirmPortalResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFirmPortalResultsCompleted(Me, New GetFirmPortalResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This overload shares the name GetFirmPortalResults, so its attributes give it a separate
        ''' SOAP action, request and response element names, a result element name and a
        ''' MessageName. The element names contain spaces and must match the service's wire format
        ''' character for character.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/Get Firm Portal Results By Portal Type", RequestElementName:="Get Firm Portal Results By Portal Type", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseElementName:="Get Firm Portal Results By Portal TypeResponse", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="GetFirmPortalResults1")>  _
        Public Function GetFirmPortalResults(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal where As String, ByVal portalType As String) As <System.Xml.Serialization.XmlElementAttribute("Get Firm Portal Results By Portal TypeResult")> System.Data.DataSet
            ' The name passed here is the MessageName from the attribute, not the shared method
            ' name. That is how this call picks the five-argument message instead of the
            ' four-argument one.
            Dim results() As Object = Me.Invoke("GetFirmPortalResults1", New Object() {sak, site, usr, where, portalType})
            ' Same result handling as the four-argument form: the first element, cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The asynchronous members carry the 1 suffix of the MessageName. A handler on
        ''' GetFirmPortalResultsCompleted will not hear about calls made through here.
        ''' </summary>
        Public Overloads Sub GetFirmPortalResults1Async(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal where As String, ByVal portalType As String)
            Me.GetFirmPortalResults1Async(sak, site, usr, where, portalType, Nothing)
        End Sub
        
        Public Overloads Sub GetFirmPortalResults1Async(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal where As String, ByVal portalType As String, ByVal userState As Object)
            ' Uses its own callback field, separate from the four-argument overload's.
            If (Me.GetFirmPortalResults1OperationCompleted Is Nothing) Then
                Me.GetFirmPortalResults1OperationCompleted = AddressOf Me.OnGetFirmPortalResults1OperationCompleted
            End If
            ' Sends the MessageName with the five values, portalType last.
            Me.InvokeAsync("GetFirmPortalResults1", New Object() {sak, site, usr, where, portalType}, Me.GetFirmPortalResults1OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFirmPortalResults1OperationCompleted(ByVal arg As Object)
            ' Checks the suffixed event's backing delegate, so only subscribers to
            ' GetFirmPortalResults1Completed are notified.
            If (Not (Me.GetFirmPortalResults1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the suffixed args class that goes with this
                ' overload.
                RaiseEvent GetFirmPortalResults1Completed(Me, New GetFirmPortalResults1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The site is passed as SITEGUID, and that parameter name becomes the element name in the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetSiteRoutingPartners", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteRoutingPartners(ByVal sak As String, ByVal SITEGUID As String) As System.Data.DataSet
            ' Two arguments travel in the order sak, SITEGUID.
            Dim results() As Object = Me.Invoke("GetSiteRoutingPartners", New Object() {sak, SITEGUID})
            ' The partner list comes back as a DataSet, or Nothing if the response holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteRoutingPartnersAsync(ByVal sak As String, ByVal SITEGUID As String)
            ' No user state is attached.
            Me.GetSiteRoutingPartnersAsync(sak, SITEGUID, Nothing)
        End Sub
        
        Public Overloads Sub GetSiteRoutingPartnersAsync(ByVal sak As String, ByVal SITEGUID As String, ByVal userState As Object)
            If (Me.GetSiteRoutingPartnersOperationCompleted Is Nothing) Then
                Me.GetSiteRoutingPartnersOperationCompleted = AddressOf Me.OnGetSiteRoutingPartnersOperationCompleted
            End If
            ' The result is delivered only through GetSiteRoutingPartnersCompleted.
            Me.InvokeAsync("GetSiteRoutingPartners", New Object() {sak, SITEGUID}, Me.GetSiteRoutingPartnersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteRoutingPartnersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteRoutingPartnersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Error and Cancelled through so handlers can skip the result on failure.
                RaiseEvent GetSiteRoutingPartnersCompleted(Me, New GetSiteRoutingPartnersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ROUTELIMITED is a Boolean and is serialized as an XML boolean. The other values go as
        ''' strings in the order declared.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/AppendRoutingPartner", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendRoutingPartner(ByVal sak As String, ByVal SITE As String, ByVal PARTNERGUID As String, ByVal JOBTYPEGUID As String, ByVal ROUTELIMITED As Boolean, ByVal usr As String, ByVal url As String) As Boolean
            ' Seven values in signature order: sak, SITE, PARTNERGUID, JOBTYPEGUID, ROUTELIMITED,
            ' usr, url.
            Dim results() As Object = Me.Invoke("AppendRoutingPartner", New Object() {sak, SITE, PARTNERGUID, JOBTYPEGUID, ROUTELIMITED, usr, url})
            ' Returns the remote Boolean, where a Nothing element reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AppendRoutingPartnerAsync(ByVal sak As String, ByVal SITE As String, ByVal PARTNERGUID As String, ByVal JOBTYPEGUID As String, ByVal ROUTELIMITED As Boolean, ByVal usr As String, ByVal url As String)
            ' Forwards every value unchanged, with Nothing as the user state.
            Me.AppendRoutingPartnerAsync(sak, SITE, PARTNERGUID, JOBTYPEGUID, ROUTELIMITED, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub AppendRoutingPartnerAsync(ByVal sak As String, ByVal SITE As String, ByVal PARTNERGUID As String, ByVal JOBTYPEGUID As String, ByVal ROUTELIMITED As Boolean, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.AppendRoutingPartnerOperationCompleted Is Nothing) Then
                Me.AppendRoutingPartnerOperationCompleted = AddressOf Me.OnAppendRoutingPartnerOperationCompleted
            End If
            ' Uses the same array layout as the blocking call, so changing one means changing
            ' both.
            Me.InvokeAsync("AppendRoutingPartner", New Object() {sak, SITE, PARTNERGUID, JOBTYPEGUID, ROUTELIMITED, usr, url}, Me.AppendRoutingPartnerOperationCompleted, userState)
        End Sub
        
        Private Sub OnAppendRoutingPartnerOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendRoutingPartnerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for success, failure and cancellation alike, once per call.
                RaiseEvent AppendRoutingPartnerCompleted(Me, New AppendRoutingPartnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the key, the site, RGUID and the usr and url strings, and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/DeleteRoutingPartner", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteRoutingPartner(ByVal sak As String, ByVal site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Invoke blocks until the reply arrives and throws on a SOAP fault, so there is no
            ' False result to inspect in that case.
            Dim results() As Object = Me.Invoke("DeleteRoutingPartner", New Object() {sak, site, RGUID, usr, url})
            ' The first response element is converted to Boolean, and a Nothing element yields
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
